''' <summary>
''' The startup manager's registration check: the suite's own scheme (BradeLor's register), over the order
''' id and key that frm_about saves.
''' </summary>
Friend Module LicenseCheck
    Public Function IsRegistered(ByVal OrderId As String, ByVal Key As String) As Boolean
        Return register.isREGISTEREDFull(OrderId, Key)
    End Function
End Module
