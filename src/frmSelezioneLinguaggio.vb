''' <summary>
''' Language dialog: OK sets cult to the chosen language's code and returns OK; Cancel returns
''' Cancel and leaves cult as it was.
''' </summary>
Public Class frmSelezioneLinguaggio
    Public cult As String
    Private codici() As String = {"en", "it"}

    Public Sub New(ByVal c As String)
        InitializeComponent()
        cult = c
        cmbLingua.SelectedIndex = Math.Max(Array.IndexOf(codici, c), 0)
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        cult = codici(cmbLingua.SelectedIndex)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
