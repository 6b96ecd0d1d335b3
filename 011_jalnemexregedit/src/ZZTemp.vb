Namespace Global.DevExpress.XtraEditors
    Public Class CheckedListBoxControl
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property Items As New List(Of Object)
    End Class
End Namespace
