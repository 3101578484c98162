' Reads an instrument's configuration over Modbus RTU into the wizard's controls, polls live
' channel status and measurements on a timer, and handles the send, change-configuration and
' form-closing actions. Both receiveModbus and Timer4_Tick build the serial settings from the same
' COM, baud and parity combo boxes and numAddr box, open the shared mCom port, bind it to mRtu,
' and close it again when done or on error. The channel-pair registers at addresses 53 to 56 are
' decoded with the same bit layout in both readers, so a change to that layout has to be made in
' both. getint turns 16-bit register words into signed values for the cold-junction readings.
Imports System.Threading
Imports System.IO.Ports
Imports Controlli

Partial Public Class Procedura_guidata
    Inherits Form

    ''' <summary>
    ''' Reads registers 51 to 65 in seven requests and copies the decoded fields into the
    ''' configuration controls, advancing pBar2 as it goes. It returns True only when every read
    ''' returns data. An empty reply or any exception goes through rcvModbusError, which closes the
    ''' port and shows ReadErr, and the method returns False. Controls filled by earlier reads keep
    ''' their new values after a later read fails.
    ''' </summary>
    Private Function receiveModbus() As Boolean

        Try
            ' A port left open by an earlier operation is closed so that it is reopened with the
            ' settings selected now.
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' The baud text is cut at its first space, so an item such as "9600 baud" gives "9600"
            ' for CInt. An item with no space makes Substring throw, and the Catch reports that as
            ' a read error.
            Dim mBaud As String = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            mBaud = mBaud.Substring(0, mBaud.IndexOf(" "))
            Dim mParity As Parity
            ' Parity index 0 is None, 2 is Even, and any other index is Odd. The frame is always 8
            ' data bits, one stop bit and no handshake.
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                mParity = Parity.Even
            Else
                mParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), _
                             CInt(mBaud), _
                             mParity, _
                             8, _
                             StopBits.One, _
                             300, _
                             Handshake.None)
            ' mRtu is bound to the port just opened and to the slave address chosen in
            ' numModbusAddr.
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = CInt(numModbusAddr.Value)
            mRtu.Timeout = 300

            Dim ret As Integer
            Dim regs() As Integer
            'leggo i dati
            'read config di com
            pBar2.Value = 10
            ' The timeout is raised from 300 to 600 before the first request, so the 300 set above
            ' applies to none of the reads in this method.
            mRtu.Timeout = 600

            ' ret counts the channel-pair registers whose bit 11 (&H800) is clear. It picks the
            ' ComboBoxReiezioneFreqRete entry after all four pairs have been read.
            ret = 0

            'Strumento
            regs = mRtu.Read_Holding_Registers(51, 2)
            ' Each read is checked for an empty reply before its elements are used.
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 51 packs the new address in its high byte and the parity index in its low
            ' two bits. Register 52 packs the baud index in its high byte and the response delay
            ' in its low byte. For example, regs(0) = &H0A02 gives address 10 and parity index 2.
            ' Masking before dividing by &H100 keeps the quotient whole, so assigning the Double
            ' to an integer property loses nothing.
            NumericUpDownModbusNewAddr.Value = (regs(0) And &HFF00) / &H100
            ComboBoxNewParity.SelectedIndex = (regs(0) And &H3)
            ComboBoxNewBaud.SelectedIndex = (regs(1) And &HFF00) / &H100
            NumericUpDownModbusDelayResponse.Value = regs(1) And &HFF
            pBar2.Value = 30

            'Canale1
            regs = mRtu.Read_Holding_Registers(53, 1)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' In each channel-pair register, a set bit 15 makes the first channel's type index
            ' bits 4 to 7 plus one; a clear bit 15 gives index 0. Bit 14 does the same for the
            ' second channel, using bits 0 to 3. For example, &H8035 gives index 4 for the first
            ' channel and 0 for the second.
            If (regs(0) And &H8000) = 0 Then
                'tcoppia
                ComboBoxTipo1.SelectedIndex = 0
            Else
                'rtd
                ComboBoxTipo1.SelectedIndex = ((regs(0) And &HF0) / &H10) + 1
            End If
            If (regs(0) And &H4000) = 0 Then
                ComboBoxTipo2.SelectedIndex = 0
            Else
                ComboBoxTipo2.SelectedIndex = (regs(0) And &HF) + 1
            End If

            ' Bits 13 and 12 are flags tested as Booleans, so any nonzero masked value selects
            ' index 1.
            If (regs(0) And &H2000) Then
                ComboBoxUnitaMisura1_2.SelectedIndex = 1
            Else
                ComboBoxUnitaMisura1_2.SelectedIndex = 0
            End If
            If (regs(0) And &H1000) Then
                ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1
            Else
                ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 0
            End If
            ' A clear bit 11 adds one to ret for this pair.
            If (regs(0) And &H800) = 0 Then
                ret = ret + 1
            End If

            ' Bits 8 to 10 give a filter index from 0 to 7, so &H0500 gives 5. An index beyond the
            ' combo's item count makes the SelectedIndex setter throw, and the Catch reports that
            ' as a read error.
            ComboBoxFiltraggio1_2.SelectedIndex = (regs(0) And &H700) / &H100

            pBar2.Value = 40

            'Canale 3
            regs = mRtu.Read_Holding_Registers(54, 1)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 54 uses the same layout as register 53, here for channels 3 and 4.
            If (regs(0) And &H8000) = 0 Then
                'tcoppia
                ComboBoxTipo3.SelectedIndex = 0
            Else
                'rtd
                ComboBoxTipo3.SelectedIndex = ((regs(0) And &HF0) / &H10) + 1
            End If
            If (regs(0) And &H4000) = 0 Then
                ComboBoxTipo4.SelectedIndex = 0
            Else
                ComboBoxTipo4.SelectedIndex = (regs(0) And &HF) + 1
            End If

            If (regs(0) And &H2000) Then
                ComboBoxUnitaMisura3_4.SelectedIndex = 1
            Else
                ComboBoxUnitaMisura3_4.SelectedIndex = 0
            End If
            If (regs(0) And &H1000) Then
                ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1
            Else
                ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 0
            End If
            If (regs(0) And &H800) = 0 Then
                ret = ret + 1
            End If

            ComboBoxFiltraggio3_4.SelectedIndex = (regs(0) And &H700) / &H100

            pBar2.Value = 50

            'Canale 5
            regs = mRtu.Read_Holding_Registers(55, 1)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 55 uses the same layout, here for channels 5 and 6.
            If (regs(0) And &H8000) = 0 Then
                'tcoppia
                ComboBoxTipo5.SelectedIndex = 0
            Else
                'rtd
                ComboBoxTipo5.SelectedIndex = ((regs(0) And &HF0) / &H10) + 1
            End If
            If (regs(0) And &H4000) = 0 Then
                ComboBoxTipo6.SelectedIndex = 0
            Else
                ComboBoxTipo6.SelectedIndex = (regs(0) And &HF) + 1
            End If

            If (regs(0) And &H2000) Then
                ComboBoxUnitaMisura5_6.SelectedIndex = 1
            Else
                ComboBoxUnitaMisura5_6.SelectedIndex = 0
            End If
            If (regs(0) And &H1000) Then
                ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1
            Else
                ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 0
            End If
            If (regs(0) And &H800) = 0 Then
                ret = ret + 1
            End If

            ComboBoxFiltraggio5_6.SelectedIndex = (regs(0) And &H700) / &H100

            pBar2.Value = 60

            'Canale 7
            regs = mRtu.Read_Holding_Registers(56, 1)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 56 uses the same layout, here for channels 7 and 8.
            If (regs(0) And &H8000) = 0 Then
                'tcoppia
                ComboBoxTipo7.SelectedIndex = 0
            Else
                'rtd
                ComboBoxTipo7.SelectedIndex = ((regs(0) And &HF0) / &H10) + 1
            End If
            If (regs(0) And &H4000) = 0 Then
                ComboBoxTipo8.SelectedIndex = 0
            Else
                ComboBoxTipo8.SelectedIndex = (regs(0) And &HF) + 1
            End If

            If (regs(0) And &H2000) Then
                ComboBoxUnitaMisura7_8.SelectedIndex = 1
            Else
                ComboBoxUnitaMisura7_8.SelectedIndex = 0
            End If
            If (regs(0) And &H1000) Then
                ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1
            Else
                ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 0
            End If
            If (regs(0) And &H800) = 0 Then
                ret = ret + 1
            End If

            ComboBoxFiltraggio7_8.SelectedIndex = (regs(0) And &H700) / &H100

            'Tipo di dato Misura
            pBar2.Value = 90

            regs = mRtu.Read_Holding_Registers(57, 1)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Bit 15 of register 57 selects ComboBoxTipoFloatingPoint index 1. Timer4_Tick tests
            ' the same bit to decide whether to swap the two words of each measurement.
            If (regs(0) And &H8000) Then
                ComboBoxTipoFloatingPoint.SelectedIndex = 1
            Else
                ComboBoxTipoFloatingPoint.SelectedIndex = 0
            End If
            ' Bits 7 down to 0 map in order to the fault-behaviour combos for channels 1 to 8, so
            ' bit 7 belongs to channel 1 and bit 0 to channel 8.
            If (regs(0) And &H80) Then
                ComboBoxComportamentoGuasto1.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto1.SelectedIndex = 0
            End If
            If (regs(0) And &H40) Then
                ComboBoxComportamentoGuasto2.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto2.SelectedIndex = 0
            End If
            If (regs(0) And &H20) Then
                ComboBoxComportamentoGuasto3.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto3.SelectedIndex = 0
            End If
            If (regs(0) And &H10) Then
                ComboBoxComportamentoGuasto4.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto4.SelectedIndex = 0
            End If
            If (regs(0) And &H8) Then
                ComboBoxComportamentoGuasto5.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto5.SelectedIndex = 0
            End If
            If (regs(0) And &H4) Then
                ComboBoxComportamentoGuasto6.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto6.SelectedIndex = 0
            End If
            If (regs(0) And &H2) Then
                ComboBoxComportamentoGuasto7.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto7.SelectedIndex = 0
            End If
            If (regs(0) And &H1) Then
                ComboBoxComportamentoGuasto8.SelectedIndex = 1
            Else
                ComboBoxComportamentoGuasto8.SelectedIndex = 0
            End If

            pBar2.Value = 90
            ' Registers 58 to 65 are copied unchanged, in register order, into the eight
            ' NumericUpDownForzaturaVal boxes. A value outside a box's Minimum and Maximum makes
            ' the Value setter throw, and that is reported as a read error.
            regs = mRtu.Read_Holding_Registers(58, 8)
            If regs.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            NumericUpDownForzaturaVal1.Value = regs(0)
            NumericUpDownForzaturaVal2.Value = regs(1)
            NumericUpDownForzaturaVal3.Value = regs(2)
            NumericUpDownForzaturaVal4.Value = regs(3)
            NumericUpDownForzaturaVal5.Value = regs(4)
            NumericUpDownForzaturaVal6.Value = regs(5)
            NumericUpDownForzaturaVal7.Value = regs(6)
            NumericUpDownForzaturaVal8.Value = regs(7)

            ' ret ranges from 0 to 4. Fewer than two pairs with bit 11 clear selects index 1; two
            ' or more select index 0. For example, bit 11 clear only on registers 53 and 54 gives
            ' ret = 2 and index 0.
            If ret < 2 Then
                ComboBoxReiezioneFreqRete.SelectedIndex = 1
            Else
                ComboBoxReiezioneFreqRete.SelectedIndex = 0
            End If
            pBar2.Value = 100

            ' The port is closed only after every control has been filled, and before the success
            ' message is shown.
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This is the shared failure path for receiveModbus. It closes the port if it is still open
    ''' and shows ReadErr. ex is Nothing when the device returned an empty reply instead of
    ''' throwing.
    ''' </summary>
    Private Sub rcvModbusError(ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub
 
    ''' <summary>
    ''' When offline and ricercaOffline returns False, the wizard drops back to state 1 and returns
    ''' without sending. Otherwise the configuration is sent with sendModbus, then the tab is
    ''' refreshed.
    ''' </summary>
    Private Sub btnSendStrum_Click(sender As System.Object, e As System.EventArgs) Handles btnSendStrum.Click
        If offline Then

            If Not ricercaOffline() Then

                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True

                ' Parity and baud go back to their first entries before the timer starts polling
                ' with them.
                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0

                ' Timer2_action runs once straight away, so its work does not wait for the first
                ' Timer2 tick.
                Timer2_action()
                Timer2.Start()

                Return
            End If
        End If

        ' Both buttons stay disabled and pBar3 stays visible until sendModbus returns. pBar3 is
        ' reset to 0 both before the call and after it.
        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False

        pBar3.Value = 0
        pBar3.Visible = True

        sendModbus(pBar3, True)

        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True

        pBar3.Value = 0
        pBar3.Visible = False

        nuovaTab()
    End Sub

    ''' <summary>
    ''' Moves the wizard to state 3, turns on the display of default values, refreshes the tab and
    ''' enables both navigation buttons.
    ''' </summary>
    Private Sub btnChangeCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeCfg.Click
        stato = 3
        AbilitaVisualizzazioneValorePredefinito()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub

    ''' <summary>
    ''' Sign-extends a 16-bit register word held in an Integer. With bit 15 set it subtracts
    ''' &amp;H10000, so &amp;HFFF6 (65526) becomes -10, while &amp;H0064 stays 100. Bits above 15
    ''' are not masked, so the input is expected to lie in 0 to 65535.
    ''' </summary>
    Private Function getint(val As Integer) As Integer
        If (val And &H8000) <> 0 Then
            getint = val - &H10000
        Else
            getint = val
        End If
    End Function


 
    ''' <summary>
    ''' On each tick this opens the port with the selected settings and checks the link with
    ''' checkConnected. It then reads channel activity, fault flags, measurements and cold-junction
    ''' temperatures into the test page, moving pBarReading through 0, 33, 66 and 100. Any exception
    ''' only closes the port. Controls that the failed tick has not reached keep their previous
    ''' values, and no message is shown.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            Dim mBaud As String = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            mBaud = mBaud.Substring(0, mBaud.IndexOf(" "))
            Dim mParity As Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                mParity = Parity.Even
            Else
                mParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), _
                             CInt(mBaud), _
                             mParity, _
                             8, _
                             StopBits.One, _
                             300, _
                             Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = CInt(numModbusAddr.Value)
            ' The timeout here is 1000, longer than the 600 used by receiveModbus.
            mRtu.Timeout = 1000

            ' When the check fails, the timer is stopped, CambioParModbus is shown and the wizard
            ' returns to state 1 with both navigation buttons disabled. Execution then continues
            ' into the reads below.
            If Not checkConnected(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), _
                                  CInt(mBaud), _
                                  mParity, _
                                  CInt(numModbusAddr.Value)) Then

                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)

                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()
            End If

            'Leggo stato dei canali
            Dim attivo1 As Integer, attivo2 As Integer
            Dim attivo3 As Integer, attivo4 As Integer

            Dim attivo5 As Integer, attivo6 As Integer
            Dim attivo7 As Integer, attivo8 As Integer

            Dim regs() As Integer
            pBarReading.Value = 0

            ' Registers 53 to 56 are read in one request. Bit 15 of each marks the pair's first
            ' channel as active and bit 14 the second, the same bits receiveModbus uses to choose
            ' a type index above 0.
            regs = mRtu.Read_Holding_Registers(53, 4)
            If regs(0) And &H8000 Then
                attivo1 = 1
            Else
                attivo1 = 0
            End If
            If regs(0) And &H4000 Then
                attivo2 = 1
            Else
                attivo2 = 0
            End If
            If regs(1) And &H8000 Then
                attivo3 = 1
            Else
                attivo3 = 0
            End If
            If regs(1) And &H4000 Then
                attivo4 = 1
            Else
                attivo4 = 0
            End If

            If regs(2) And &H8000 Then
                attivo5 = 1
            Else
                attivo5 = 0
            End If
            If regs(2) And &H4000 Then
                attivo6 = 1
            Else
                attivo6 = 0
            End If
            If regs(3) And &H8000 Then
                attivo7 = 1
            Else
                attivo7 = 0
            End If
            If regs(3) And &H4000 Then
                attivo8 = 1
            Else
                attivo8 = 0
            End If

            ' Each channel's test group box is enabled only while that channel is active.
            If attivo1 Then
                gboxTestConf1.Enabled = True
            Else
                gboxTestConf1.Enabled = False
            End If
            If attivo2 Then
                gboxTestConf2.Enabled = True
            Else
                gboxTestConf2.Enabled = False
            End If
            If attivo3 Then
                gboxTestConf3.Enabled = True
            Else
                gboxTestConf3.Enabled = False
            End If
            If attivo4 Then
                gboxTestConf4.Enabled = True
            Else
                gboxTestConf4.Enabled = False
            End If

            If attivo5 Then
                gboxTestConf5.Enabled = True
            Else
                gboxTestConf5.Enabled = False
            End If
            If attivo6 Then
                gboxTestConf6.Enabled = True
            Else
                gboxTestConf6.Enabled = False
            End If
            If attivo7 Then
                gboxTestConf7.Enabled = True
            Else
                gboxTestConf7.Enabled = False
            End If
            If attivo8 Then
                gboxTestConf8.Enabled = True
            Else
                gboxTestConf8.Enabled = False
            End If

            ' Register 1 holds fault flags. Bits 15, 14, 13 and 12 are shared channel-fault flags
            ' for pairs 1-2, 3-4, 5-6 and 7-8. Bits 11 down to 4 are sensor-fault flags for
            ' channels 1 to 8. An inactive channel always shows the off LED, whatever its bit
            ' says. For example, &H4200 with channels 3 and 4 active lights channel-fault LEDs 3
            ' and 4 and sensor-fault LED 3.
            regs = mRtu.Read_Holding_Registers(1, 1)
            If attivo1 Then
                If regs(0) And &H8000 Then
                    PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_spento
            End If
            If attivo2 Then
                If regs(0) And &H8000 Then
                    PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_spento
            End If

            If attivo3 Then
                If regs(0) And &H4000 Then
                    PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_spento
            End If
            If attivo4 Then
                If regs(0) And &H4000 Then
                    PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_spento
            End If

            If attivo5 Then
                If regs(0) And &H2000 Then
                    PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_spento
            End If
            If attivo6 Then
                If regs(0) And &H2000 Then
                    PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_spento
            End If

            If attivo7 Then
                If regs(0) And &H1000 Then
                    PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_spento
            End If
            If attivo8 Then
                If regs(0) And &H1000 Then
                    PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_spento
            End If

            If attivo1 Then
                If regs(0) And &H800 Then
                    PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_spento
            End If

            If attivo2 Then
                If regs(0) And &H400 Then
                    PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_spento
            End If

            If attivo3 Then
                If regs(0) And &H200 Then
                    PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_spento
            End If

            If attivo4 Then
                If regs(0) And &H100 Then
                    PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_spento
            End If

            If attivo5 Then
                If regs(0) And &H80 Then
                    PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_spento
            End If

            If attivo6 Then
                If regs(0) And &H40 Then
                    PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_spento
            End If

            If attivo7 Then
                If regs(0) And &H20 Then
                    PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_spento
            End If

            If attivo8 Then
                If regs(0) And &H10 Then
                    PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_acceso
                Else
                    PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_spento
                End If
            Else
                PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_spento
            End If

            pBarReading.Value = 33

            ' regtypes re-reads registers 53 to 56 so that bit 13 of each pair's register can
            ' choose mV or degrees Celsius for both channels of that pair.
            Dim regtypes() As Integer = mRtu.Read_Holding_Registers(53, 4)
            'leggo tipo di misura
            regs = mRtu.Read_Holding_Registers(57, 1)
            Dim val As Integer = regs(0)

            Dim misurato As String
            'leggo i dati
            ' Registers 10 to 25 hold two words per channel, so channel n starts at index 2(n-1).
            regs = mRtu.Read_Holding_Registers(10, 16)
            ' When bit 15 of register 57 is set, the two words of each channel's value are
            ' exchanged in place for all eight channels before any getFloat call. For example,
            ' regs(0)=A and regs(1)=B become regs(0)=B and regs(1)=A. val is reused as the swap
            ' temporary, so its bit must be tested before the first swap.
            If val And &H8000 Then
                val = regs(1)
                regs(1) = regs(0)
                regs(0) = val
                val = regs(3)
                regs(3) = regs(2)
                regs(2) = val
                val = regs(5)
                regs(5) = regs(4)
                regs(4) = val
                val = regs(7)
                regs(7) = regs(6)
                regs(6) = val

                val = regs(9)
                regs(9) = regs(8)
                regs(8) = val
                val = regs(11)
                regs(11) = regs(10)
                regs(10) = val
                val = regs(13)
                regs(13) = regs(12)
                regs(12) = val
                val = regs(15)
                regs(15) = regs(14)
                regs(14) = val
            End If


            ' getFloat reads from regs at the pair's start index. The result is formatted with two
            ' decimals using the current culture, and bit 13 of the pair's type register selects
            ' the mV suffix, otherwise the degree-Celsius suffix.
            misurato = String.Format("{0:0.00}", getFloat(regs, 0))
            If regtypes(0) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat1.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat1.Text = misurato + " " + Chr(176) + "C"
            End If
            misurato = String.Format("{0:0.00}", getFloat(regs, 2))
            If regtypes(0) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat2.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat2.Text = misurato + " " + Chr(176) + "C"
            End If

            misurato = String.Format("{0:0.00}", getFloat(regs, 4))
            If regtypes(1) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat3.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat3.Text = misurato + " " + Chr(176) + "C"
            End If
            misurato = String.Format("{0:0.00}", getFloat(regs, 6))
            If regtypes(1) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat4.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat4.Text = misurato + " " + Chr(176) + "C"
            End If

            misurato = String.Format("{0:0.00}", getFloat(regs, 8))
            If regtypes(2) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat5.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat5.Text = misurato + " " + Chr(176) + "C"
            End If
            misurato = String.Format("{0:0.00}", getFloat(regs, 10))
            If regtypes(2) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat6.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat6.Text = misurato + " " + Chr(176) + "C"
            End If

            misurato = String.Format("{0:0.00}", getFloat(regs, 12))
            If regtypes(3) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat7.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat7.Text = misurato + " " + Chr(176) + "C"
            End If
            misurato = String.Format("{0:0.00}", getFloat(regs, 14))
            If regtypes(3) And &H2000 Then
                'visualizzo in millivolt
                TextBoxMisuraFloat8.Text = misurato + " mV"
            Else
                'visualizzo in gradi
                TextBoxMisuraFloat8.Text = misurato + " " + Chr(176) + "C"
            End If
            pBarReading.Value = 66

            'leggo giunto freddo
            ' Registers 27 to 30 hold one cold-junction value per channel pair. Both channels of a
            ' pair show the same text.
            regs = mRtu.Read_Holding_Registers(27, 4)

            ' Each cold-junction word is sign-extended by getint and divided by 10, so &HFF06
            ' (65286) becomes -250 and shows as -25. The Double is converted to text implicitly
            ' before the suffix is appended.
            misurato = (getint(regs(0)) / 10)
            TextBoxGiuntofreddo1.Text = misurato + " " + Chr(176) + "C"
            TextBoxGiuntofreddo2.Text = misurato + " " + Chr(176) + "C"

            misurato = (getint(regs(1)) / 10)
            TextBoxGiuntofreddo3.Text = misurato + " " + Chr(176) + "C"
            TextBoxGiuntofreddo4.Text = misurato + " " + Chr(176) + "C"

            misurato = (getint(regs(2)) / 10)
            TextBoxGiuntofreddo5.Text = misurato + " " + Chr(176) + "C"
            TextBoxGiuntofreddo6.Text = misurato + " " + Chr(176) + "C"

            misurato = (getint(regs(3)) / 10)
            TextBoxGiuntofreddo7.Text = misurato + " " + Chr(176) + "C"
            TextBoxGiuntofreddo8.Text = misurato + " " + Chr(176) + "C"

            pBarReading.Value = 100
            ' The port is closed after each successful tick, so the next tick opens it again.
            mCom.Serial_Close()
        Catch ex As Exception
            ' A failure only closes the port, so polling errors stay silent.
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Closing is cancelled unless the user confirms the FinePrg message.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then
            e.Cancel = True
        End If
    End Sub
End Class
