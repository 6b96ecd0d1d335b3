#pragma warning disable 1591

namespace BradeLor.My.Resources {
    
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class Resources {
        
        private static global::System.Resources.ResourceManager resourceMan;
        
        private static global::System.Globalization.CultureInfo resourceCulture;

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                global::System.Resources.ResourceManager temp = resourceMan;
                if (object.ReferenceEquals(temp, null)) {
                    global::System.Resources.ResourceManager temp2 = new global::System.Resources.ResourceManager("BradeLor.Resources", typeof(Resources).Assembly);
                    resourceMan = temp2;
                }
                return resourceMan;
            }
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                global::System.Globalization.CultureInfo temp = resourceCulture;
                return temp;
            }
            set {
               resourceCulture = value;
            }
        }

        internal static global::System.Drawing.Bitmap Loading_0 {
            get {
                object obj = ResourceManager.GetObject("Loading_0", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Loading_1 {
            get {
                object obj = ResourceManager.GetObject("Loading_1", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_10 {
            get {
                object obj = ResourceManager.GetObject("Loading_10", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_11 {
            get {
                object obj = ResourceManager.GetObject("Loading_11", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_2 {
            get {
                object obj = ResourceManager.GetObject("Loading_2", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_3 {
            get {
                object obj = ResourceManager.GetObject("Loading_3", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_4 {
            get {
                object obj = ResourceManager.GetObject("Loading_4", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_5 {
            get {
                object obj = ResourceManager.GetObject("Loading_5", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_6 {
            get {
                object obj = ResourceManager.GetObject("Loading_6", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_7 {
            get {
                object obj = ResourceManager.GetObject("Loading_7", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_8 {
            get {
                object obj = ResourceManager.GetObject("Loading_8", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static global::System.Drawing.Bitmap Loading_9 {
            get {
                object obj = ResourceManager.GetObject("Loading_9", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap jalnemex6_about3 {
            get {
                object obj = ResourceManager.GetObject("jalnemex6_about3", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap res_16x16_help_round {
            get {
                object obj = ResourceManager.GetObject("res_16x16_help_round", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap res_16x16_anonint {
            get {
                object obj = ResourceManager.GetObject("res_16x16_anonint", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap res_24x24_exists {
            get {
                object obj = ResourceManager.GetObject("res_24x24_exists", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap res_24x24_rightarrow {
            get {
                object obj = ResourceManager.GetObject("res_24x24_rightarrow", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap res_32x32_them {
            get {
                object obj = ResourceManager.GetObject("res_32x32_them", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap res_banner_product_updates {
            get {
                object obj = ResourceManager.GetObject("res_banner_product_updates", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
    }
}

namespace BradeLor.My {
    
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal sealed class MySettingsProperty {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static MySettings Settings {
            get {
                return ((MySettings)(MySettings.Default));
            }
        }
    }
}

#pragma warning restore 1591
