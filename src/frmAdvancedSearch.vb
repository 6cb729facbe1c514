''' <summary>
''' A form whose Load handler is empty, so loading it runs no custom code.
''' </summary>
Public Class frmAdvancedSearch

    Private Sub frmAdvancedSearch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
