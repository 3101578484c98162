' The configuration: default.z8tc, the channel pages' rules, and .z8tc files.
Public Class ConfigurationTests

    ''' <summary>The values of every control a configuration holds.</summary>
    Friend Shared Function Snapshot(ByVal f As Procedura_guidata) As String()
        ' Snapshot turns each control into a "Name=value" string, so a whole form can be compared
        ' with another in one Assert.Equal; the fixed order of these arrays makes that comparison
        ' position by position, and a control left out here is never checked by the save and load
        ' round trip.
        Dim combos As ComboBox() = {f.cmbMBon, f.ComboBoxNewBaud, f.ComboBoxNewParity, f.ComboBoxReiezioneFreqRete, f.ComboBoxTipoFloatingPoint,
            f.ComboBoxTipo1, f.ComboBoxTipo2, f.ComboBoxTipo3, f.ComboBoxTipo4, f.ComboBoxTipo5, f.ComboBoxTipo6, f.ComboBoxTipo7, f.ComboBoxTipo8,
            f.ComboBoxUnitaMisura1_2, f.ComboBoxUnitaMisura3_4, f.ComboBoxUnitaMisura5_6, f.ComboBoxUnitaMisura7_8,
            f.ComboBoxCompensazioneGiuntoFreddo1_2, f.ComboBoxCompensazioneGiuntoFreddo3_4, f.ComboBoxCompensazioneGiuntoFreddo5_6, f.ComboBoxCompensazioneGiuntoFreddo7_8,
            f.ComboBoxFiltraggio1_2, f.ComboBoxFiltraggio3_4, f.ComboBoxFiltraggio5_6, f.ComboBoxFiltraggio7_8,
            f.ComboBoxComportamentoGuasto1, f.ComboBoxComportamentoGuasto2, f.ComboBoxComportamentoGuasto3, f.ComboBoxComportamentoGuasto4,
            f.ComboBoxComportamentoGuasto5, f.ComboBoxComportamentoGuasto6, f.ComboBoxComportamentoGuasto7, f.ComboBoxComportamentoGuasto8}
        Dim numbers As NumericUpDown() = {f.NumericUpDownModbusNewAddr, f.NumericUpDownModbusDelayResponse,
            f.NumericUpDownForzaturaVal1, f.NumericUpDownForzaturaVal2, f.NumericUpDownForzaturaVal3, f.NumericUpDownForzaturaVal4,
            f.NumericUpDownForzaturaVal5, f.NumericUpDownForzaturaVal6, f.NumericUpDownForzaturaVal7, f.NumericUpDownForzaturaVal8}
        ' Combos give their SelectedIndex and up-downs their Decimal Value, for example
        ' "cmbMBon=1" or "NumericUpDownForzaturaVal1=1234".
        Return combos.Select(Function(c) c.Name & "=" & c.SelectedIndex).Concat(numbers.Select(Function(n) n.Name & "=" & n.Value)).ToArray()
    End Function

    ''' <summary>
    ''' From the welcome page the first Forward reaches the connection page, and only there can
    ''' Offline be clicked; after it the wizard stands on TabPage27.
    ''' </summary>
    Friend Shared Sub Offline(ByVal w As Wizard)
        w.Form.btnAvanti.PerformClick()
        w.Form.btnOffline.PerformClick()
    End Sub

    ''' <summary>Offline, the default file loaded, then sent: the send first looks for a module.</summary>
    Friend Shared Sub OfflineSend(ByVal w As Wizard)
        ' The path is queued before the load is clicked, since the load takes it at that moment;
        ' the send that follows is what starts the look for a module.
        Offline(w)
        w.Form.btnModCfg.PerformClick()
        w.Files.Enqueue(Wizard.DefaultIni)
        w.Form.btnLoadFile.PerformClick()
        w.Form.btnSendStrum.PerformClick()
    End Sub

    <Fact>
    Public Sub NewConfigurationTakesTheDefaultsAndWalksThePages()
        Using w As New Wizard()
            Offline(w)
            w.Form.btnNuovaCfg.PerformClick()
            Assert.Empty(w.Messages)
            Dim f = w.Form
            ' Up-down values are Decimal, so they are written 5D and 0D; compared as Objects, an
            ' Integer 5 would not equal a Decimal 5.
            Assert.Equal({0, 5, 0, 5D, 2, 2, 0, 1, 1, 0, 0D, 0, 0}, New Object() {f.cmbMBon.SelectedIndex, f.ComboBoxNewBaud.SelectedIndex, f.ComboBoxNewParity.SelectedIndex,
                f.NumericUpDownModbusDelayResponse.Value, f.ComboBoxTipo1.SelectedIndex, f.ComboBoxTipo8.SelectedIndex, f.ComboBoxUnitaMisura7_8.SelectedIndex,
                f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex, f.ComboBoxFiltraggio5_6.SelectedIndex, f.ComboBoxComportamentoGuasto4.SelectedIndex,
                f.NumericUpDownForzaturaVal8.Value, f.ComboBoxReiezioneFreqRete.SelectedIndex, f.ComboBoxTipoFloatingPoint.SelectedIndex})
            Dim chain As TabPage() = {f.TabPage2, f.TabPage3, f.TabPage4, f.TabPage5, f.TabPage6, f.TabPage7, f.TabPage26}
            Assert.Same(chain(0), w.Page)
            For Each p As TabPage In chain.Skip(1)
                f.btnAvanti.PerformClick()
                Assert.Same(p, w.Page)
            Next
            ' TabPage26 is the last page of the chain, so Forward is disabled there.
            Assert.False(f.btnAvanti.Enabled)
            ' Reversed and with its first item skipped, the chain runs from TabPage7 back to
            ' TabPage2, one Back click for each page.
            For Each p As TabPage In chain.Reverse().Skip(1)
                f.btnIndietro.PerformClick()
                Assert.Same(p, w.Page)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AMissingOrBadDefaultIsReported()
        Dim bad As String = Path.GetTempFileName()
        ' The copy differs from the good default only in INPUT3 TYPE, whose index moves from 2 to
        ' 12; a path that does not exist is tried as well, and both must give ErrLoadFileDef.
        File.WriteAllText(bad, File.ReadAllText(Wizard.DefaultIni).Replace("INPUT3 TYPE=Thermocouple K,2", "INPUT3 TYPE=Thermocouple K,12"))
        Dim good As String = Wizard.DefaultIni
        Try
            For Each def As String In {bad & ".missing", bad}
                ' default_ini is Shared, so every form built later would read this path; the
                ' Finally block puts back the good one and deletes the copy.
                Procedura_guidata.default_ini = def
                Using w As New Wizard()
                    Offline(w)
                    w.Form.btnNuovaCfg.PerformClick()
                    Assert.Equal(Wizard.Text("ErrLoadFileDef"), w.Messages.First())
                End Using
            Next
        Finally
            Procedura_guidata.default_ini = good
            File.Delete(bad)
        End Try
    End Sub

    <Fact>
    Public Sub TheChannelPagesFollowTheirRules()
        Using w As New Wizard()
            Offline(w)
            w.Form.btnNuovaCfg.PerformClick()
            Dim f = w.Form
            ' Type index 0 on channel 1 must disable its fault combo, set that combo to 1, and
            ' hide the forced value and reset it to 0.
            f.ComboBoxTipo1.SelectedIndex = 0
            Assert.Equal({False, 1, False, 0D}, New Object() {f.ComboBoxComportamentoGuasto1.Enabled, f.ComboBoxComportamentoGuasto1.SelectedIndex, f.NumericUpDownForzaturaVal1.Visible, f.NumericUpDownForzaturaVal1.Value})
            f.ComboBoxComportamentoGuasto2.SelectedIndex = 1
            Assert.False(f.NumericUpDownForzaturaVal2.Visible)
            f.ComboBoxComportamentoGuasto2.SelectedIndex = 0
            Assert.True(f.NumericUpDownForzaturaVal2.Visible)
            Assert.True(f.LabelValoreRestituito2.Visible)
            ' Unit index 1 on pair 1-2 swaps both type combos for their _mV versions, and it
            ' disables the cold junction compensation and sets it to 0.
            f.ComboBoxUnitaMisura1_2.SelectedIndex = 1
            Assert.Equal({False, True, False, True, False, 0}, New Object() {f.ComboBoxTipo1.Visible, f.ComboBoxTipo1_mV.Visible, f.ComboBoxTipo2.Visible, f.ComboBoxTipo2_mV.Visible,
                f.ComboBoxCompensazioneGiuntoFreddo1_2.Enabled, f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex})
            f.ComboBoxTipo1_mV.SelectedIndex = 1
            ' A choice in the mV combo is mirrored into the plain type combo at the same index.
            Assert.Equal(1, f.ComboBoxTipo1.SelectedIndex)
            ' Five Forward clicks from TabPage2 reach TabPage7, the Modbus page.
            For i As Integer = 1 To 5
                f.btnAvanti.PerformClick()
            Next
            Assert.Same(f.TabPage7, w.Page)
            ' The protocol group is enabled only while cmbMBon is at index 1.
            Assert.False(f.DratefenGroupBoxProtocol.Enabled)
            f.cmbMBon.SelectedIndex = 1
            Assert.True(f.DratefenGroupBoxProtocol.Enabled)
            f.btnAvanti.PerformClick()
            Assert.Equal({True, False}, {f.picSwitchAddr1.Visible, f.LabelAddr.Visible})
            ' cmbMBon is changed on TabPage7 and checked only after moving forward again, once at
            ' index 1 and once at 0.
            f.btnIndietro.PerformClick()
            f.cmbMBon.SelectedIndex = 0
            f.btnAvanti.PerformClick()
            Assert.Equal({False, True}, {f.picSwitchAddr10.Visible, f.LabelBaud.Visible})
        End Using
    End Sub

    <Fact>
    Public Sub ASavedFileLoadsBackEveryValue()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "z8tc-" & Guid.NewGuid().ToString("N"))
        Dim file As String = Path.Combine(folder, "saved.z8tc")
        Directory.CreateDirectory(folder)
        Try
            ' The user ini points the working folder at a fresh temp folder, so the save dialog is
            ' expected to open on that folder and nothing outside it is touched.
            Wizard.WithUserIni(
                Sub(ini)
                    Controlli.clsINI.INI_SCRIVI(ini, "GENERAL", "WORKING DIR", folder)
                    Dim saved As String()
                    Using w As New Wizard()
                        Offline(w)
                        w.Form.btnNuovaCfg.PerformClick()
                        Dim f = w.Form
                        f.ComboBoxTipo3.SelectedIndex = 5
                        f.ComboBoxTipo4.SelectedIndex = 0
                        f.ComboBoxUnitaMisura5_6.SelectedIndex = 1
                        f.ComboBoxFiltraggio7_8.SelectedIndex = 6
                        f.ComboBoxComportamentoGuasto8.SelectedIndex = 1
                        f.NumericUpDownForzaturaVal1.Value = 1234
                        f.ComboBoxReiezioneFreqRete.SelectedIndex = 1
                        f.ComboBoxTipoFloatingPoint.SelectedIndex = 1
                        f.cmbMBon.SelectedIndex = 1
                        f.NumericUpDownModbusNewAddr.Value = 42
                        f.ComboBoxNewParity.SelectedIndex = 1
                        f.NumericUpDownModbusDelayResponse.Value = 9
                        ' Six Forward clicks reach the last page, and the snapshot taken there is
                        ' the reference that the reloaded form must match.
                        For i As Integer = 1 To 6
                            f.btnAvanti.PerformClick()
                        Next
                        saved = Snapshot(f)
                        w.Files.Enqueue(file)
                        f.btnSaveCfgFile.PerformClick()
                        Assert.Equal({Path.GetFileName(folder)}, w.Folders)
                    End Using
                    ' Every line after the first, the section header, is cut at its first "=" to
                    ' get its key, and 51 keys are expected.
                    Dim keys = IO.File.ReadAllLines(file).Skip(1).Select(Function(l) l.Substring(0, l.IndexOf("="))).ToArray()
                    Assert.Equal(51, keys.Length)
                    Assert.Contains("ENABLE INPUT4", keys)
                    Assert.Equal("1", Controlli.clsINI.INI_LEGGI(file, "CONFIGURATION", "ENABLE INPUT4", ""))
                    ' A type is saved as its name and its index: index 5 gives "Thermocouple T,5",
                    ' as the default's index 2 gives "Thermocouple K,2".
                    Assert.Equal("Thermocouple T,5", Controlli.clsINI.INI_LEGGI(file, "CONFIGURATION", "INPUT3 TYPE", ""))
                    Using w As New Wizard()
                        Offline(w)
                        w.Form.btnModCfg.PerformClick()
                        w.Files.Enqueue(file)
                        w.Form.btnLoadFile.PerformClick()
                        Assert.Empty(w.Messages)
                        ' A good load ends on TabPage29 with no message.
                        Assert.Same(w.Form.TabPage29, w.Page)
                        Assert.Equal(saved, Snapshot(w.Form))
                    End Using
                End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AFileWithABadValueIsReported()
        Dim file As String = Path.GetTempFileName() & ".z8tc"
        ' "five" is not a number, so the load must fail with ErrLoadFile and stay on TabPage28.
        IO.File.WriteAllText(file, IO.File.ReadAllText(Wizard.DefaultIni).Replace("MODBUS RESPONSE=5", "MODBUS RESPONSE=five"))
        Try
            Using w As New Wizard()
                Offline(w)
                w.Form.btnModCfg.PerformClick()
                w.Files.Enqueue(file)
                w.Form.btnLoadFile.PerformClick()
                Assert.Equal(Wizard.Text("ErrLoadFile"), w.Messages.First())
                Assert.Same(w.Form.TabPage28, w.Page)
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub AnOfflineSendLooksForAModuleAndGoesBackToTheConnectionPage()
        ' The stub answers at address 1, yet the offline send must only bring back the connection
        ' page with its timer on; register 40 still reads -1, because nothing was written.
        Using m As New Modulo("1"), w As New Wizard()
            OfflineSend(w)
            Assert.Same(w.Form.TabPage30, w.Page)
            Assert.Equal({False, True, True}, {w.Form.btnIndietro.Enabled, w.Form.btnAvanti.Enabled, w.Form.Timer2.Enabled})
            Assert.Empty(w.Messages)
            Assert.Equal(-1, m.Register(40))
        End Using
    End Sub

End Class
