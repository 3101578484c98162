' The module, through the wizard, clsModbus and clsSeriale against the stand-in module.
Public Class ModuleTests

    ''' <summary>Connects by hand on the connection page, as a user would.</summary>
    Friend Shared Sub Connect(ByVal w As Wizard, ByVal address As Integer)
        ' Forward from the welcome page, manual search, then the stub's port and the given
        ' address; the last Forward is what tries to connect.
        w.Form.btnAvanti.PerformClick()
        w.Form.btnRicercaMan.PerformClick()
        w.Form.cmbModbusCom.SelectedItem = Modulo.Port
        w.Form.numModbusAddr.Value = address
        w.Form.btnAvanti.PerformClick()
    End Sub

    <Fact>
    Public Sub ManualConnectionFindsTheModule()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 1)
            Assert.Same(w.Form.TabPage27, w.Page)
            ' The status ends in 10, the low byte of the stub's register 0 (&H180A), its firmware
            ' release.
            Assert.Equal(Wizard.Text("ConnessoaZ") & " : " & Modulo.Port & " Addr : 1 Baud : 19200 Parity : None", w.Messages.Last())
            Assert.Equal(Wizard.Text("StConnesso") & "10", w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ManualConnectionAtAnotherAddressFails()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 2)
            ' The stub ignores frames for address 2, so the wizard falls back to TabPage1 with
            ' NonConnessoaZ.
            Assert.Same(w.Form.TabPage1, w.Page)
            Assert.Equal(Wizard.Text("NonConnessoaZ"), w.Messages.Last())
            Assert.Equal(Wizard.Text("StNonConnesso"), w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ManualConnectionTakesTheDeviceTypeFromTheHighByte()
        ' Type 24 with a release above 128 is the module; type 23 with one is not.
        Using m As New Modulo("1", "0=" & (24 * 256 + 129)), w As New Wizard()
            Connect(w, 1)
            Assert.Same(w.Form.TabPage27, w.Page)
            Assert.Equal(Wizard.Text("StConnesso") & "129", w.Form.txtStato.Text)
        End Using
        Using m As New Modulo("1", "0=" & (23 * 256 + 200)), w As New Wizard()
            Connect(w, 1)
            Assert.Same(w.Form.TabPage1, w.Page)
            Assert.Equal(Wizard.Text("NonConnessoaZ"), w.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticSearchFindsTheModule()
        ' The stub listens at address 5; the search shows TabPage31 while it runs, then fills in
        ' port, address, baud and parity from what it found.
        Using m As New Modulo("5"), w As New Wizard()
            w.Form.btnAvanti.PerformClick()
            w.Form.btnRicercaAut.PerformClick()
            Assert.Same(w.Form.TabPage31, w.Page)
            Assert.True(w.WaitFor(Function() w.Page Is w.Form.TabPage27))
            Assert.Equal(5D, w.Form.numModbusAddr.Value)
            Assert.Equal(Modulo.Port, w.Form.cmbModbusCom.SelectedItem)
            Assert.Equal(0, w.Form.cmbModbusBaud.SelectedIndex)
            Assert.Equal(0, w.Form.cmbModbusParity.SelectedIndex)
            Assert.True(w.Form.pBarRicercaAut.Value > 0)
            Assert.StartsWith(Wizard.Text("ConnessoaZ"), w.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticSearchWithNoModuleEndsOnTheConnectionPage()
        ' At address 20 the search must end on the connection page with a single NonTrovatoZ
        ' message and a full bar; it is given up to 120 in WaitFor.
        Using m As New Modulo("20"), w As New Wizard()
            w.Form.btnAvanti.PerformClick()
            w.Form.btnRicercaAut.PerformClick()
            Assert.True(w.WaitFor(Function() w.Page Is w.Form.TabPage30, 120))
            Assert.Equal({Wizard.Text("NonTrovatoZ")}, w.Messages)
            Assert.Equal(100, w.Form.pBarRicercaAut.Value)
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheAutomaticSearch()
        Using m As New Modulo("20"), w As New Wizard()
            w.Form.btnAvanti.PerformClick()
            w.Form.btnRicercaAut.PerformClick()
            ' The wait for the bar to pass 2 makes sure the search is running before Stop is
            ' clicked.
            w.WaitFor(Function() w.Form.pBarRicercaAut.Value > 2)
            w.Form.btnStopRicAut.PerformClick()
            Dim bar As Integer = w.Form.pBarRicercaAut.Value
            ' A condition that never holds only lets time pass, so a search still running would
            ' have moved the bar or added a message.
            w.WaitFor(Function() False, 1)
            Assert.Same(w.Form.TabPage30, w.Page)
            Assert.Equal(bar, w.Form.pBarRicercaAut.Value)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub OfflineLeavesOnlyTheSendToTheModule()
        Using w As New Wizard()
            ConfigurationTests.Offline(w)
            Assert.Same(w.Form.TabPage27, w.Page)
            Assert.False(w.Form.btnTestCfg.Enabled)
            Assert.False(w.Form.btnLoadStrum.Enabled)
            Assert.False(w.Form.Btn_InviaCfg.Enabled)
            Assert.True(w.Form.btnSendStrum.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromTheModuleSetsEveryControl()
        ' 51 = 3*256+2 gives address 3 (the high byte, which the stub also reads) and parity index
        ' 2, and 52 = 6*256+20 gives baud index 6 and delay 20; so Connect uses address 3.
        Using m As New Modulo("3", "51=" & (3 * 256 + 2), "52=" & (6 * 256 + 20), "53=" & &HA970, "54=" & &H4802, "55=0", "56=" & &HDF77, "57=" & &H8081, "58=123", "65=7"), w As New Wizard()
            Connect(w, 3)
            w.Form.btnModCfg.PerformClick()
            w.Form.btnLoadStrum.PerformClick()
            Assert.Same(w.Form.TabPage29, w.Page)
            Assert.Equal(Wizard.Text("ReadOk"), w.Messages.Last())
            Dim f = w.Form
            Assert.Equal({3D, 2, 6, 20D}, New Object() {f.NumericUpDownModbusNewAddr.Value, f.ComboBoxNewParity.SelectedIndex, f.ComboBoxNewBaud.SelectedIndex, f.NumericUpDownModbusDelayResponse.Value})
            ' 53: odd channel on, type index 7 + 1, mV, mains rejection, filter 1; 54: even channel on, type 2 + 1, rejection
            Assert.Equal({8, 0, 1, 0, 1}, {f.ComboBoxTipo1.SelectedIndex, f.ComboBoxTipo2.SelectedIndex, f.ComboBoxUnitaMisura1_2.SelectedIndex, f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex, f.ComboBoxFiltraggio1_2.SelectedIndex})
            ' 54 = &H4802 has only bit 14 set of the two top bits, so channel 3 stays at index 0
            ' and channel 4 takes type 3.
            Assert.Equal({0, 3, 0, 0, 0}, {f.ComboBoxTipo3.SelectedIndex, f.ComboBoxTipo4.SelectedIndex, f.ComboBoxUnitaMisura3_4.SelectedIndex, f.ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex, f.ComboBoxFiltraggio3_4.SelectedIndex})
            ' Register 55 is 0, so both channels of pair 5-6 read as index 0.
            Assert.Equal({0, 0}, {f.ComboBoxTipo5.SelectedIndex, f.ComboBoxTipo6.SelectedIndex})
            Assert.Equal({8, 8, 0, 1, 7}, {f.ComboBoxTipo7.SelectedIndex, f.ComboBoxTipo8.SelectedIndex, f.ComboBoxUnitaMisura7_8.SelectedIndex, f.ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex, f.ComboBoxFiltraggio7_8.SelectedIndex})
            ' Bit 11 is clear in one pair only (5-6), so the rejection shows index 1.
            Assert.Equal(1, f.ComboBoxReiezioneFreqRete.SelectedIndex)
            Assert.Equal({1, 1, 0, 1}, {f.ComboBoxTipoFloatingPoint.SelectedIndex, f.ComboBoxComportamentoGuasto1.SelectedIndex, f.ComboBoxComportamentoGuasto4.SelectedIndex, f.ComboBoxComportamentoGuasto8.SelectedIndex})
            ' Registers 58 to 65 hold the forced values of channels 1 to 8: 58 = 123 and 65 = 7,
            ' while 59, left at the stub's 0, gives 0.
            Assert.Equal({123D, 0D, 7D}, {f.NumericUpDownForzaturaVal1.Value, f.NumericUpDownForzaturaVal2.Value, f.NumericUpDownForzaturaVal8.Value})
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromAModuleThatDoesNotAnswerFails()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 1)
            ' Silence after a good connection makes the read fail, and the status goes back to not
            ' connected.
            m.Silence()
            w.Form.btnModCfg.PerformClick()
            w.Form.btnLoadStrum.PerformClick()
            Assert.Same(w.Form.TabPage30, w.Page)
            Assert.Equal(Wizard.Text("ReadErr"), w.Messages.Last())
            Assert.Equal(Wizard.Text("StNonConnesso"), w.Form.txtStato.Text)
        End Using
    End Sub

    ''' <summary>New configuration, every page forward to the summary.</summary>
    Friend Shared Sub NewConfiguration(ByVal w As Wizard)
        w.Form.btnNuovaCfg.PerformClick()
        ' Six Forward clicks from TabPage2 reach TabPage26, where the send button is.
        For i As Integer = 1 To 6
            w.Form.btnAvanti.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub SendWritesTheConfigurationToTheModule()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 1)
            NewConfiguration(w)
            Dim f = w.Form
            f.ComboBoxTipo2.SelectedIndex = 0
            f.ComboBoxComportamentoGuasto3.SelectedIndex = 1
            f.NumericUpDownForzaturaVal1.Value = 321
            f.ComboBoxReiezioneFreqRete.SelectedIndex = 1
            f.ComboBoxTipoFloatingPoint.SelectedIndex = 1
            f.cmbMBon.SelectedIndex = 1
            f.NumericUpDownModbusNewAddr.Value = 9
            f.ComboBoxNewParity.SelectedIndex = 2
            f.ComboBoxNewBaud.SelectedIndex = 3
            f.NumericUpDownModbusDelayResponse.Value = 20
            Assert.Same(f.TabPage26, w.Page)
            f.Btn_InviaCfg.PerformClick()
            Assert.Equal(Wizard.Text("SendOk"), w.Messages.Last())
            ' Register 40 is written last, and the stub then moves to the address in register 51,
            ' so the test waits for it before reading anything.
            w.WaitFor(Function() m.Register(40) >= 0, 5)
            ' 51 = 9*256+2 = 2306 and 52 = 3*256+20 = 788; 53 differs from 54 to 56 only by
            ' &H4001, the bits of channel 2, which was set to type 0; 58 holds the forced value
            ' 321.
            Assert.Equal({9 * 256 + 2, 3 * 256 + 20, &H9910, &HD911, &HD911, &HD911, &H8060, 321, 0, 0, 0, 0, 0, 0, 0, &HCCCC},
                         {51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 40}.Select(AddressOf m.Register))
        End Using
    End Sub

    <Fact>
    Public Sub SendToAModuleThatDoesNotAnswerFails()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 1)
            ' With the stub silent, the send must report SendErr and stay on TabPage26.
            m.Silence()
            NewConfiguration(w)
            w.Form.Btn_InviaCfg.PerformClick()
            Assert.Equal(Wizard.Text("SendErr"), w.Messages.Last())
            Assert.Same(w.Form.TabPage26, w.Page)
        End Using
    End Sub

    <Fact>
    Public Sub SendToSeveralGivesTheModuleItsNewAddress()
        Using m As New Modulo("1"), w As New Wizard()
            Connect(w, 1)
            w.Form.btnModCfg.PerformClick()
            w.Form.btnLoadStrum.PerformClick()
            w.Form.btnSendStrum.PerformClick()
            Assert.Equal(Wizard.Text("SendOk"), w.Messages.Last())
            Assert.Same(w.Form.TabPage29, w.Page)
            w.Form.btnSendMultipleStrum.PerformClick()
            Assert.Same(w.Form.TabPage10, w.Page)
            w.Form.numAddrSendMult.Value = 7
            ' The clone must reach the stub, which prints "address 7" only after the register 40
            ' write that moves it to its new address.
            w.Form.btn_sendClone.PerformClick()
            Assert.Equal(Wizard.Text("SendOk"), w.Messages.Last())
            Assert.True(w.WaitFor(Function() m.Written.Contains("address 7"), 5))
            w.Form.ButtonHome.PerformClick()
            ' Home and then Back bring the wizard to the welcome page, where Connect expects to
            ' start, and it must now find the module at 7.
            w.Form.btnIndietro.PerformClick()
            Connect(w, 7)
            Assert.Same(w.Form.TabPage27, w.Page)
        End Using
    End Sub

    <Fact>
    Public Sub TestShowsTheLiveReadingsUntilTheLinkIsLost()
        Using w As New Wizard(), m As New Modulo("1", "1=" & (&H8000 Or &H400), "53=" & &HC000, "54=" & &HE000, "55=" & &H8000, "56=0", "57=" & &H8000, "10=0", "11=16256", "14=0", "15=16672", "27=65526")
            Connect(w, 1)
            w.Form.btnTestCfg.PerformClick()
            Assert.Same(w.Form.TabPage33, w.Page)
            ' The reading bar reaching 100 marks one full pass of readings.
            Assert.True(w.WaitFor(Function() w.Form.pBarReading.Value = 100))
            Dim f = w.Form
            Assert.Equal({"1.00 " & ChrW(176) & "C", "10.00 mV", "-1 " & ChrW(176) & "C", "-1 " & ChrW(176) & "C", "23.5 " & ChrW(176) & "C"},
                         {f.TextBoxMisuraFloat1.Text, f.TextBoxMisuraFloat3.Text, f.TextBoxGiuntofreddo1.Text, f.TextBoxGiuntofreddo2.Text, f.TextBoxGiuntofreddo3.Text})
            ' 53 and 54 enable both channels of their pairs, 55 = &H8000 enables channel 5 only,
            ' and 56 = 0 leaves 7 and 8 off.
            Assert.Equal({True, True, True, True, True, False, False, False},
                         {f.gboxTestConf1, f.gboxTestConf2, f.gboxTestConf3, f.gboxTestConf4, f.gboxTestConf5, f.gboxTestConf6, f.gboxTestConf7, f.gboxTestConf8}.Select(Function(g) g.Enabled))
            ' A picture counts as lit when its corner pixel has a red above 200.
            Dim lit = Function(p As PictureBox) CType(p.BackgroundImage, Bitmap).GetPixel(0, 0).R > 200
            Assert.Equal({True, True, False, False, True, False},
                         {f.PictureBoxGuastoCanale1, f.PictureBoxGuastoCanale2, f.PictureBoxGuastoCanale3, f.PictureBoxGuastoSensore1, f.PictureBoxGuastoSensore2, f.PictureBoxGuastoSensore3}.Select(lit))
            m.Silence()
            ' Once the stub goes silent, the readings must stop on the connection page with
            ' CambioParModbus.
            Assert.True(w.WaitFor(Function() w.Page Is w.Form.TabPage30, 10))
            Assert.Equal(Wizard.Text("CambioParModbus"), w.Messages.Last())
        End Using
    End Sub

End Class
