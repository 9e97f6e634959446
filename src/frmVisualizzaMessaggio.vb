''' <summary>
''' Message dialog: tipo 1 shows the text with OK, tipo 2 asks with OK and Cancel. Only btnOK
''' returns OK. It opens centred on the rectangle of the form that calls it.
''' </summary>
Public Class frmVisualizzaMessaggio
    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensione As Size)
        InitializeComponent()
        txtMessaggio.Text = testo
        If tipo = 2 Then
            Me.Text = My.Resources.Attenzione
        Else
            Me.Text = My.Resources.Messaggio
            btnExit.Visible = False
        End If
        Me.Location = New Point(posizione.X + (dimensione.Width - Me.Width) \ 2, posizione.Y + (dimensione.Height - Me.Height) \ 2)
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
