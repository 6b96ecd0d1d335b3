''' <summary>
''' The licence check of the main window: the order id and key frm_about stored, validated by
''' BradeLor's register module.
''' </summary>
Friend Class LicenseValidator
    Public Shared Function IsValidLicense(ByVal OrderId As String, ByVal Key As String) As Boolean
        Return BradeLor.register.isREGISTEREDFull(OrderId, Key)
    End Function
End Class
