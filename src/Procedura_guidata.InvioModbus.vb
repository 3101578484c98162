' Loads a default quick configuration from an INI file into the wizard's controls, then packs
' those selections into 16-bit Modbus holding registers and writes them to the instrument over a
' serial RTU link. sendModbus opens the port chosen in the cmbModbus* controls and hands it to
' mRtu. It then writes registers 51 to 65 one at a time, advancing a progress bar, and finishes
' with a write to register 40. Any empty reply or exception goes through sendModbusError, which
' closes the port and optionally shows a message. The mCom port wrapper and the mRtu protocol
' object are shared form state, and mRtu must be given the open port before any write. Helpers
' convert between pairs of 16-bit words and Single or ULong values, with the first word holding
' the high half.
Imports System.Threading
Imports System.Text
Imports System.IO.Ports

Imports System.Data.OleDb
Imports System.IO
Imports System.Math


#Region "Procedura_guidata"
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Comunicazioni del dispositivo

    'File di configurazione tipico predefinito

    Private Sub loadCfgDefFromFile()
        ' Controls are filled in order, and a single Try covers all of them. The first read that
        ' fails to convert or falls outside a control's range throws, leaving every later control
        ' at its previous value, and only one error message is shown.
        Try
            Dim fd As String = default_ini
            'Carica la maschera dei dati di configurazione rapida dal file .INI
            decodeCmb(cmbMBon, clsINI.INI_LEGGI(fd, sezMain, keyModConfiguration, ""))
            ' The INI text is converted implicitly to Decimal. An empty or non-numeric value, or a
            ' number outside the control's Minimum..Maximum, throws and ends the load here.
            NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(fd, sezMain, keyModAddr, "")
            decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(fd, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(fd, sezMain, keyModParity, ""))
            NumericUpDownModbusDelayResponse.Value = clsINI.INI_LEGGI(fd, sezMain, keyModResponse, "")
            decodeCmb(ComboBoxTipo1, clsINI.INI_LEGGI(fd, sezMain, KeyInputType1, ""))
            decodeCmb(ComboBoxTipo2, clsINI.INI_LEGGI(fd, sezMain, KeyInputType2, ""))
            decodeCmb(ComboBoxTipo3, clsINI.INI_LEGGI(fd, sezMain, KeyInputType3, ""))
            decodeCmb(ComboBoxTipo4, clsINI.INI_LEGGI(fd, sezMain, KeyInputType4, ""))
            decodeCmb(ComboBoxTipo5, clsINI.INI_LEGGI(fd, sezMain, KeyInputType5, ""))
            decodeCmb(ComboBoxTipo6, clsINI.INI_LEGGI(fd, sezMain, KeyInputType6, ""))
            decodeCmb(ComboBoxTipo7, clsINI.INI_LEGGI(fd, sezMain, KeyInputType7, ""))
            decodeCmb(ComboBoxTipo8, clsINI.INI_LEGGI(fd, sezMain, KeyInputType8, ""))
            decodeCmb(ComboBoxUnitaMisura1_2, clsINI.INI_LEGGI(fd, sezMain, KeyUnit1_2, ""))
            decodeCmb(ComboBoxUnitaMisura3_4, clsINI.INI_LEGGI(fd, sezMain, KeyUnit3_4, ""))
            decodeCmb(ComboBoxUnitaMisura5_6, clsINI.INI_LEGGI(fd, sezMain, KeyUnit5_6, ""))
            decodeCmb(ComboBoxUnitaMisura7_8, clsINI.INI_LEGGI(fd, sezMain, KeyUnit7_8, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2, clsINI.INI_LEGGI(fd, sezMain, KeyCompensation1_2, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4, clsINI.INI_LEGGI(fd, sezMain, KeyCompensation3_4, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6, clsINI.INI_LEGGI(fd, sezMain, KeyCompensation5_6, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8, clsINI.INI_LEGGI(fd, sezMain, KeyCompensation7_8, ""))
            decodeCmb(ComboBoxReiezioneFreqRete, clsINI.INI_LEGGI(fd, sezMain, KeyFrequency, ""))
            decodeCmb(ComboBoxFiltraggio1_2, clsINI.INI_LEGGI(fd, sezMain, KeyFilter1_2, ""))
            decodeCmb(ComboBoxFiltraggio3_4, clsINI.INI_LEGGI(fd, sezMain, KeyFilter3_4, ""))
            decodeCmb(ComboBoxFiltraggio5_6, clsINI.INI_LEGGI(fd, sezMain, KeyFilter5_6, ""))
            decodeCmb(ComboBoxFiltraggio7_8, clsINI.INI_LEGGI(fd, sezMain, KeyFilter7_8, ""))
            decodeCmb(ComboBoxComportamentoGuasto1, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction1, ""))
            decodeCmb(ComboBoxComportamentoGuasto2, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction2, ""))
            decodeCmb(ComboBoxComportamentoGuasto3, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction3, ""))
            decodeCmb(ComboBoxComportamentoGuasto4, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction4, ""))
            decodeCmb(ComboBoxComportamentoGuasto5, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction5, ""))
            decodeCmb(ComboBoxComportamentoGuasto6, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction6, ""))
            decodeCmb(ComboBoxComportamentoGuasto7, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction7, ""))
            decodeCmb(ComboBoxComportamentoGuasto8, clsINI.INI_LEGGI(fd, sezMain, KeyFailAction8, ""))
            NumericUpDownForzaturaVal1.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault1, "")
            NumericUpDownForzaturaVal2.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault2, "")
            NumericUpDownForzaturaVal3.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault3, "")
            NumericUpDownForzaturaVal4.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault4, "")
            NumericUpDownForzaturaVal5.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault5, "")
            NumericUpDownForzaturaVal6.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault6, "")
            NumericUpDownForzaturaVal7.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault7, "")
            NumericUpDownForzaturaVal8.Value = clsINI.INI_LEGGI(fd, sezMain, KeyFailVault8, "")
            decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(fd, sezMain, KeyFloatingPointType, ""))
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub
   
    ''' <summary>
    ''' Moves the wizard to state 10 and rebuilds the visible tab. Only Back stays usable, and
    ''' Timer4 is started after the tab change.
    ''' </summary>
    Private Sub btnTestCfg_Click(sender As Object, e As EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

    'set unsigned long value from two word expressed as integer in little-endian format
    Private Sub setUnsignedLong(ByRef reply As Integer(), ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub

    ''' <summary>
    ''' Returns True only when every checked register write gets a non-empty reply. It stops at the
    ''' first failure, and registers already written stay on the device. When sh is False, both the
    ''' success message and the error message are suppressed, so the caller relies on the return
    ''' value alone.
    ''' </summary>
    Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            'Cancella il buffer delle comunicazioni
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If
            Dim mBaud As String = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            ' Keeps the text before the first space, so an item such as "9600 baud" yields "9600".
            ' An item without a space makes Substring throw, which ends up in the Catch below.
            mBaud = mBaud.Substring(0, mBaud.IndexOf(" "))
            Dim p As Parity
            ' Parity index 0 maps to None and index 2 to Even. Every other index, including 1,
            ' maps to Odd.
            If (cmbModbusParity.SelectedIndex = 0) Then
                p = Parity.None
            ElseIf (cmbModbusParity.SelectedIndex = 2) Then
                p = Parity.Even
            Else
                p = Parity.Odd
            End If
            ' The frame format is fixed at 8 data bits, one stop bit and no handshake, while baud,
            ' parity and port come from the combos.
            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), CInt(mBaud), p, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            ' The request goes to the address currently entered in numModbusAddr. The new address
            ' is only the value written below.
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000
            Dim d() As Integer, reply() As Byte
            'write new address and parità's bit
            d = New Integer() {NumericUpDownModbusNewAddr.Value * 256}
            If ComboBoxNewParity.SelectedIndex > 0 Then
                d(0) += ComboBoxNewParity.SelectedIndex
            End If
            reply = mRtu.Write_Single_Register(51, d(0))
            ' An empty reply is treated as failure after mRtu's own retries. The port is closed
            ' and the method returns before any later register is written.
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 8
            'write response delay and baudrate words
            d = New Integer() {ComboBoxNewBaud.SelectedIndex * 256}
            d(0) += NumericUpDownModbusDelayResponse.Value
            reply = mRtu.Write_Single_Register(52, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 16
            'write input type, unit, reject rete and filter to word 53
            d = New Integer() {0}
            If ComboBoxTipo1.SelectedIndex > 0 Then
                d(0) = d(0) Or &H8000
                d(0) += (ComboBoxTipo1.SelectedIndex - 1) * 16
            End If
            If ComboBoxTipo2.SelectedIndex > 0 Then
                d(0) = d(0) Or &H4000
                d(0) += (ComboBoxTipo2.SelectedIndex - 1)
            End If
            If ComboBoxUnitaMisura1_2.SelectedIndex = 1 Then
                d(0) = d(0) Or &H2000
            End If
            If ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1 Then
                d(0) = d(0) Or &H1000
            End If
            ' The mains-rejection combo is shared, so the same bit 11 is set in registers 53
            ' through 56.
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then
                d(0) = d(0) Or &H800
            End If
            ' Example: Tipo1 index 3, Tipo2 index 1, unit index 1 and filter index 2 give &H8000 +
            ' &H20 + &H4000 + &H2000 + &H200 = &HE220.
            d(0) += ComboBoxFiltraggio1_2.SelectedIndex * &H100
            reply = mRtu.Write_Single_Register(&H35, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 24
            'write input type, unit, reject rete and filter to word 54
            d = New Integer() {0}
            ' Same layout as register 53, applied to channels 3 and 4 and written to register 54.
            If ComboBoxTipo3.SelectedIndex > 0 Then
                d(0) = d(0) Or &H8000
                d(0) += (ComboBoxTipo3.SelectedIndex - 1) * 16
            End If
            If ComboBoxTipo4.SelectedIndex > 0 Then
                d(0) = d(0) Or &H4000
                d(0) += (ComboBoxTipo4.SelectedIndex - 1)
            End If
            If ComboBoxUnitaMisura3_4.SelectedIndex = 1 Then
                d(0) = d(0) Or &H2000
            End If
            If ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1 Then
                d(0) = d(0) Or &H1000
            End If
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then
                d(0) = d(0) Or &H800
            End If
            d(0) += ComboBoxFiltraggio3_4.SelectedIndex * &H100
            reply = mRtu.Write_Single_Register(&H36, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 32
            'write input type, unit, reject rete and filter to word 55
            d = New Integer() {0}
            ' Same layout again for channels 5 and 6, written to register 55.
            If ComboBoxTipo5.SelectedIndex > 0 Then
                d(0) = d(0) Or &H8000
                d(0) += (ComboBoxTipo5.SelectedIndex - 1) * 16
            End If
            If ComboBoxTipo6.SelectedIndex > 0 Then
                d(0) = d(0) Or &H4000
                d(0) += (ComboBoxTipo6.SelectedIndex - 1)
            End If
            If ComboBoxUnitaMisura5_6.SelectedIndex = 1 Then
                d(0) = d(0) Or &H2000
            End If
            If ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1 Then
                d(0) = d(0) Or &H1000
            End If
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then
                d(0) = d(0) Or &H800
            End If
            d(0) += ComboBoxFiltraggio5_6.SelectedIndex * &H100
            reply = mRtu.Write_Single_Register(&H37, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 40
            'write input type, unit, reject rete and filter to word 56
            d = New Integer() {0}
            ' Same layout again for channels 7 and 8, written to register 56.
            If ComboBoxTipo7.SelectedIndex > 0 Then
                d(0) = d(0) Or &H8000
                d(0) += (ComboBoxTipo7.SelectedIndex - 1) * 16
            End If
            If ComboBoxTipo8.SelectedIndex > 0 Then
                d(0) = d(0) Or &H4000
                d(0) += (ComboBoxTipo8.SelectedIndex - 1)
            End If
            If ComboBoxUnitaMisura7_8.SelectedIndex = 1 Then
                d(0) = d(0) Or &H2000
            End If
            If ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1 Then
                d(0) = d(0) Or &H1000
            End If
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then
                d(0) = d(0) Or &H800
            End If
            d(0) += ComboBoxFiltraggio7_8.SelectedIndex * &H100
            reply = mRtu.Write_Single_Register(&H38, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 48
            'write last founds configuration to word 57
            d = New Integer() {0}
            If ComboBoxTipoFloatingPoint.SelectedIndex = 1 Then
                d(0) = d(0) Or &H8000
            End If
            If ComboBoxComportamentoGuasto1.SelectedIndex = 1 Then
                d(0) = d(0) Or &H80
            End If
            If ComboBoxComportamentoGuasto2.SelectedIndex = 1 Then
                d(0) = d(0) Or &H40
            End If
            If ComboBoxComportamentoGuasto3.SelectedIndex = 1 Then
                d(0) = d(0) Or &H20
            End If
            If ComboBoxComportamentoGuasto4.SelectedIndex = 1 Then
                d(0) = d(0) Or &H10
            End If
            If ComboBoxComportamentoGuasto5.SelectedIndex = 1 Then
                d(0) = d(0) Or &H8
            End If
            If ComboBoxComportamentoGuasto6.SelectedIndex = 1 Then
                d(0) = d(0) Or &H4
            End If
            If ComboBoxComportamentoGuasto7.SelectedIndex = 1 Then
                d(0) = d(0) Or &H2
            End If
            If ComboBoxComportamentoGuasto8.SelectedIndex = 1 Then
                d(0) = d(0) Or &H1
            End If
            reply = mRtu.Write_Single_Register(&H39, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 56
            ' Registers 58 to 65 (&H3A-&H41) each receive one channel's forced value, from channel
            ' 1 to channel 8. The Decimal from the control is converted implicitly to Integer.
            d = New Integer() {NumericUpDownForzaturaVal1.Value}
            reply = mRtu.Write_Single_Register(&H3A, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 64
            d = New Integer() {NumericUpDownForzaturaVal2.Value}
            reply = mRtu.Write_Single_Register(&H3B, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 72
            d = New Integer() {NumericUpDownForzaturaVal3.Value}
            reply = mRtu.Write_Single_Register(&H3C, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 80
            d = New Integer() {NumericUpDownForzaturaVal4.Value}
            reply = mRtu.Write_Single_Register(&H3D, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 88
            d = New Integer() {NumericUpDownForzaturaVal5.Value}
            reply = mRtu.Write_Single_Register(&H3E, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' From here the progress step drops from 8 to 2 so the bar reaches exactly 100 after
            ' the last write.
            pBar1.Value = 90
            d = New Integer() {NumericUpDownForzaturaVal6.Value}
            reply = mRtu.Write_Single_Register(&H3F, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 92
            d = New Integer() {NumericUpDownForzaturaVal7.Value}
            reply = mRtu.Write_Single_Register(&H40, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 94
            d = New Integer() {NumericUpDownForzaturaVal8.Value}
            reply = mRtu.Write_Single_Register(&H41, d(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 96
            'write RANDOM word to word 40, for force reset
            mRtu.Write_Single_Register(40, &HCCCC)
            pBar1.Value = 100
            'close serial
            mCom.Serial_Close()
            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds a Single from two words, with the word at ind as the high half and ind+1 as the low
    ''' half. The bytes are laid out low-first for BitConverter. For example, reply(ind) =
    ''' &amp;H3F80 and reply(ind+1) = 0 produce bytes 00 00 80 3F, giving 1.0. An empty array
    ''' returns 0 without reading any index.
    ''' </summary>
    Private Function getFloat(ByRef reply As Integer(), ByVal ind As Integer) As Single
        Dim p() As Byte = New Byte(3) {}
        If reply.Length <> 0 Then
            p(1) = reply(ind + 1) \ 256
            p(0) = reply(ind + 1) Mod 256
            p(3) = reply(ind) \ 256
            p(2) = reply(ind) Mod 256
            Return BitConverter.ToSingle(p, 0)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Inverse of getFloat: 1.0 gives bytes 00 00 80 3F, so reply(ind) = &amp;H3F80 and
    ''' reply(ind+1) = 0. The array must already have room for index ind+1.
    ''' </summary>
    Private Sub setFloat(ByRef reply As Integer(), ByVal ind As Integer, ByVal s As Single)
        Dim p() As Byte = BitConverter.GetBytes(s)
        reply(ind + 1) = p(1) * 256 + p(0)
        reply(ind) = p(3) * 256 + p(2)
    End Sub

    ''' <summary>
    ''' Shared failure exit for sendModbus. It closes the port if it is still open, and ex is
    ''' Nothing when the cause is an empty reply rather than an exception. The message is shown only
    ''' when sh is True.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        'cancella il buffer delle comunicazioni
        If mCom.Serial_isOpen() Then
            mCom.Serial_Close()
        End If
        If sh Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub


    ''' <summary>
    ''' Both load buttons are disabled and pBar2 is shown while receiveModbus runs, so a second read
    ''' cannot start. Success moves to state 9, and failure goes back to state 1 with the
    ''' not-connected status. Either way, the buttons and bar are restored after the call returns.
    ''' </summary>
    Private Sub btnLoadStrum_Click(sender As Object, e As EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True
        If receiveModbus() Then
            stato = 9
            nuovaTab()
            cmbMBon.SelectedIndex = 0
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Inverse of setUnsignedLong: the word at ind is the high half. The Long literal 65536L keeps
    ''' the multiplication out of Integer range limits. For example, words 1 and 4464 give 65536 +
    ''' 4464 = 70000.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply As Integer(), ByVal ind As Integer) As ULong
        Return reply(ind) * 65536L + reply(ind + 1)
    End Function


End Class
#End Region
