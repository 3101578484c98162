''' <summary>
''' Checks the wizard's first screen and its paging: at start the tab control holds only the welcome
''' page, Back is disabled and Forward enabled, and Forward, Back and Home move between the welcome
''' and connection pages, with Home after going offline landing on the connection page.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub OpensOnTheWelcomePage()
        Using w As New Wizard()
            Dim v As Version = GetType(Procedura_guidata).Assembly.GetName().Version
            Assert.Equal(1, w.Form.TabControl1.TabCount)
            Assert.Same(w.Form.TabPage35, w.Page)
            ' The build number follows the minor one with no dot, so version 1.2.3 shows "VER
            ' 1.23".
            Assert.Equal(String.Format("VER {0}.{1}{2}", v.Major, v.Minor, v.Build), w.Form.Label_versione.Text)
            Assert.Equal(Wizard.Text("StNonConnesso"), w.Form.txtStato.Text)
            Assert.False(w.Form.btnIndietro.Enabled)
            Assert.True(w.Form.btnAvanti.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ForwardBackAndHomeWalkThePages()
        Using w As New Wizard()
            w.Form.btnAvanti.PerformClick()
            Assert.Same(w.Form.TabPage30, w.Page)
            Assert.True(w.Form.btnIndietro.Enabled)
            Assert.False(w.Form.btnAvanti.Enabled)
            w.Form.btnIndietro.PerformClick()
            Assert.Same(w.Form.TabPage35, w.Page)
            Assert.False(w.Form.btnIndietro.Enabled)
            w.Form.btnOffline.PerformClick()
            w.Form.ButtonHome.PerformClick()
            Assert.Same(w.Form.TabPage30, w.Page)
            Assert.True(w.Form.btnAvanti.Enabled)
            Assert.True(w.Form.btnIndietro.Enabled)
        End Using
    End Sub

End Class
