namespace BradeLor.My {

    // The settings class MySettingsProperty hands out.
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase {

        private static readonly MySettings defaultInstance = (MySettings)Synchronized(new MySettings());

        public static MySettings Default {
            get {
                return defaultInstance;
            }
        }
    }
}
