Namespace Platform

    ''' <summary>
    ''' What CheckUpdates (UpdateForm) asks the web site for, where it keeps its answers and
    ''' what it says: the manifest's address and markers, the registry and settings names, the texts.
    ''' </summary>
    Public Class Tracking
        ''' <summary>
        ''' Starts the manifest address's query, which five random characters follow.
        ''' </summary>
        Public Const strLinkId As String = "ddx"

        ''' <summary>
        ''' Pages under Functions.Domain("").
        ''' </summary>
        Public Class Paths
            Public Const Path As String = "update/manifest.xml?id="
            Public Const Location As String = "update/notes.html"
            Public Const DirectURL As String = "update/"
        End Class

        ''' <summary>
        ''' The manifest's markers, fitting ParseXMLData's offsets: a start marker is as long as the
        ''' characters skipped after it (8, 4, 7), and the version and download link end two
        ''' characters ("&lt;/") before their finish markers, the notes address right before its own.
        ''' </summary>
        Public Class StringQuery
            Public Const StartVersion As String = "<latest>"
            Public Const FinishVersion As String = "latest>"
            Public Const StartDownload As String = "<dl>"
            Public Const FinishDownload As String = "dl>"
            Public Const StartNotes As String = "<notes>"
            Public Const FinishNotes As String = "</notes>"
        End Class

        Public Class Content
            ''' <summary>
            ''' Name and lastcheck: the registry value of the last check (SevenFixRegistry's
            ''' "updater\lastcheck", Unix time), read by the hub; ignored: the settings section, and
            ''' the start of the key, of a version never to be offered again.
            ''' </summary>
            Public Class updates
                Public Const Name As String = "updater"
                Public Const lastcheck As String = "lastcheck"
                Public Const ignored As String = "ignored"
                Public Const release As String = "Release Notes of your version"
                Public Const close As String = "OK"

                Public Class update
                    Public Const Name As String = "updater"
                    Public Const checkAutomatically As String = "autocheck"
                    Public Const msg As String = "A newer version is available. Download it now?"
                    Public Const Title As String = "Update available"
                End Class

                Public Class latest
                    Public Const Msg As String = "You have the latest version."
                    Public Const Title As String = "Check Updates"
                End Class

                Public Class ignore
                    Public Const msg As String = "Never ask about this version again?"
                    Public Const Title As String = "Ignore Version"
                End Class

                Public Class cancel
                    Public Const Msg As String = "The check is done; the next one follows your schedule."
                    Public Const Title As String = "Check Updates"
                End Class
            End Class
        End Class
    End Class

End Namespace
