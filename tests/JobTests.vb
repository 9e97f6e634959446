Public Class JobTests
    <Fact>
    Public Sub Job01_Start_OpensOnWelcomePageWithVersion()
        Dim f = NewForm()
        Run(Sub()
                Assert.Equal(0, Stato(f))
                Assert.Same(f.TabPage35, f.TabControl1.TabPages(0))
                Assert.Matches("^VER \d+\.\d+$", f.Label_versione.Text)
                Assert.Equal(Global.EasyZC16DI8DO.My.Resources.Resources.StNonConnesso, f.txtStato.Text)
                f.Dispose()
            End Sub)
    End Sub
End Class
