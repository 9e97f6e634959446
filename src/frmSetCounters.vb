''' <summary>
''' Dialog whose outcome is carried by DialogResult: btnOK yields OK, while btnExit and the closing
''' of the Procedura_guidata instance in frm both yield Cancel.
''' </summary>
Public Class frmSetCounters
    Private WithEvents frm As Procedura_guidata
    Public cult As String
    Private Sub frmSetCounters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub frmEnd(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles frm.FormClosed
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' DialogResult is assigned ahead of Close, so OK is the result this form reports once it has
    ''' closed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
