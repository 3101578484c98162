' The menu: language, help, update check, exit, EasySetupInit.
Imports Controlli

''' <summary>
''' The menu tests each build their own Wizard; those that change settings run inside WithUserIni.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub TheLanguageChosenIsUsedAtTheNextStart()
        Wizard.WithUserIni(
            Sub(ini)
                Using w As New Wizard()
                    ' With no language chosen, the click writes nothing, so the ini still returns
                    ' the "none" default.
                    w.Form.LinguaToolStripMenuItem1.PerformClick()
                    Assert.Empty(w.Messages)
                    Assert.Equal("none", clsINI.INI_LEGGI(ini, "GENERAL", "LANGUAGE", "none"))
                    w.Language = "Italiano"
                    w.Form.LinguaToolStripMenuItem1.PerformClick()
                    Assert.Equal({Wizard.Text("avvertimentoRestart")}, w.Messages)
                    Assert.Equal("it", clsINI.INI_LEGGI(ini, "GENERAL", "LANGUAGE", ""))
                    ' The running form stays in English; only a new form reads "it".
                    Assert.Equal("Forward >", w.Form.btnAvanti.Text)
                End Using
                Using w As New Wizard()
                    Assert.Equal({"Avanti >", "Non connesso", "Nessuna"}, {w.Form.btnAvanti.Text, w.Form.txtStato.Text, w.Form.cmbModbusParity.Text})
                End Using
            End Sub)
        ' Outside WithUserIni the Italian choice no longer applies, and a new form is in English
        ' again.
        Using w As New Wizard()
            Assert.Equal("Forward >", w.Form.btnAvanti.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheHelpFileShipsBesideTheProgram()
        Using w As New Wizard()
            Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(Wizard.DefaultIni), Wizard.Text("HelpFile"))))
            w.Form.btnHelp.PerformClick()
            w.Form.HelpToolStripMenuItem1.PerformClick()
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdateCheckComparesTheVersions()
        Dim xml As String = Path.GetTempFileName()
        Wizard.WithUserIni(
            Sub(ini)
                clsINI.INI_SCRIVI(ini, "GENERAL", "UPDATE-NAME", "EASYZ8TC")
                ' Each pair holds the version put in the XML file and the message expected: an
                ' empty version also clears the UPDATE path, V200 counts as new, while V100 and
                ' V099 both count as up to date.
                For Each c In {({"", "Aggiornamento"}), ({"V200", "nuovaVersione"}), ({"V100", "versioneAggiornata"}), ({"V099", "versioneAggiornata"})}
                    File.WriteAllText(xml, "<EASYZ8TC><version>" & c(0) & "</version><url>http://localhost/</url></EASYZ8TC>")
                    clsINI.INI_SCRIVI(ini, "GENERAL", "UPDATE", If(c(0) = "", "", xml))
                    Using w As New Wizard()
                        ' False is queued as the answer to the question that may follow the check.
                        w.Answers.Enqueue(False)
                        w.Form.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
                        Assert.Equal(Wizard.Text(c(1)), w.Messages.First())
                    End Using
                Next
            End Sub)
        File.Delete(xml)
    End Sub

    <Fact>
    Public Sub ExitAsksAndClosesTheOpenPort()
        Using m As New Modulo("1"), w As New Wizard()
            ' An offline send leaves the port open on the module it found.
            ConfigurationTests.OfflineSend(w)
            ' mCom is private, so it is read by reflection; if the field were renamed, GetField
            ' would return Nothing and GetValue would throw.
            Dim port = CType(GetType(Procedura_guidata).GetField("mCom", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(w.Form), clsSeriale)
            Assert.True(port.Serial_isOpen())
            ' The first answer, False, must keep the form and the port open; the second, True,
            ' must dispose the form and close the port.
            w.Answers.Enqueue(False)
            w.Form.ExitToolStripMenuItem.PerformClick()
            Assert.Equal({Wizard.Text("FinePrg")}, w.Messages)
            Assert.False(w.Form.IsDisposed)
            Assert.True(port.Serial_isOpen())
            w.Answers.Enqueue(True)
            w.Form.ExitToolStripMenuItem.PerformClick()
            Assert.True(w.Form.IsDisposed)
            Assert.False(port.Serial_isOpen())
        End Using
    End Sub

    <Fact>
    Public Sub EasySetupInitLeavesOnlyTheFileMenu()
        Using w As New Wizard()
            w.Form.EasySetupInit()
            ' After EasySetupInit the menu strip must hold only the File item.
            Assert.Equal({w.Form.FileToolStripMenuItem1}, w.Form.MenuStrip1.Items.Cast(Of ToolStripItem))
        End Using
    End Sub

End Class
