' Drives a step-by-step wizard form. The form's tab pages are pulled out on load and shown one at
' a time, with the shared field stato choosing which page is visible. The Avanti and Indietro
' buttons move stato forward and back. Other buttons jump straight to the search, offline or
' new-configuration pages. A timer-driven loop scans serial ports, baud rates, parities and
' addresses for a device that answers over Modbus RTU through mCom and mRtu. Message dialogs are
' centred on this form through frmVisualizzaMessaggio.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'SEZIONI E CHIAVI DEL FILE .INI
    Public Shared sezGenerale As String = "GENERAL"
    ''' <summary>
    ''' These names are the section and key strings for the INI file read and written through
    ''' INI_LEGGI and INI_SCRIVI; only sezGenerale, keyWkDir and keyLang are used in this part of
    ''' the class.
    ''' </summary>
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"
    ''' <summary>
    ''' The defaults file sits in the same folder as the running executable and is named
    ''' default.z8tc.
    ''' </summary>
    Public Shared default_ini As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "default.z8tc")

    ''' <summary>
    ''' Clears the menu strip and puts back only FileToolStripMenuItem1, so every other top-level
    ''' menu item is removed.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem1})
    End Sub


    ''' <summary>
    ''' Returns True only when the dialog closes with OK; Cancel, closing the window or any other
    ''' result gives False.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim f As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If (f.ShowDialog() = DialogResult.OK) Then
            Return True
        End If
        Return False

    End Function

    Public Sub visualizzaMsg(ByVal s As String)
        Dim f As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the message first, then, only when ex is not Nothing, a second dialog holding the full
    ''' ex.ToString text, including the stack trace.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim f As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
        If ex Is Nothing Then Return
        Dim f2 As New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
        f2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the page sequence and resets the wizard to page 0 with Indietro disabled, default
    ''' serial settings and the working directory read from the INI file.
    ''' </summary>
    Private Sub Procedura_guidata_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'prendo le tab per sequenziarle in 'tabs' e le rimuovo dal controllo
        ReDim tabs(TabControl1.TabCount - 1)
        ' Each pass copies and removes the current first page, so tabs keeps the designer order
        ' and tabs(n) is the page for stato n.
        For i = 0 To TabControl1.TabCount - 1
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)
        Next
        stato = 0
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
        Dim version As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Minor and Build are joined with no separator, so version 1.2.3 shows as "VER 1.23".
        Label_versione.Text = String.Format("VER {0}.{1}{2}", version.Major, version.Minor, version.Build)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0
        txtStato.Text = My.Resources.StNonConnesso
        ' An empty string is stored when the INI file has no WORKING DIR key.
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")


    End Sub

    ''' <summary>
    ''' Writes the culture chosen in the language dialog to GENERAL/LANGUAGE; b decides whether the
    ''' avvertimentoRestart message follows, and nothing is written if the dialog is not confirmed
    ''' with OK.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim f As New frmSelezioneLinguaggio(cult)
        If (f.ShowDialog() = DialogResult.OK) Then
            INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)
            If (b) Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Packs s into 16-bit values two characters at a time, starting at reply(pos); reply must have
    ''' room for (length+1)\2 entries after pos.
    ''' </summary>
    Private Sub buildWord(ByRef reply As Integer(), ByVal pos As Integer, ByVal s As String)
        'costruisce una parola a 16 bit (due byte) a partire da 2 caratteri
        If (s.Length Mod 2 <> 0) Then
            ' Pads odd-length strings with a zero character, so the last word's high byte is 0 and
            ' the loop bound below is a whole number.
            s += Chr(0)
        End If
        For i As Integer = 0 To s.Length() / 2 - 1
            ' The second character goes in the high byte and the first in the low byte: "AB" gives
            ' 66*256+65 = 16961.
            reply(pos + i) = Asc(s(2 * i + 1)) * 2 ^ 8 + Asc(s(2 * i))
        Next
    End Sub

    ''' <summary>
    ''' Shifts by integer division by a power of two: 4660 shifted by 8 gives 4660 \ 256 = 18.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return valore \ (2 ^ nr_bit)
    End Function

    ''' <summary>
    ''' Shifts by multiplying by a power of two: 3 shifted by 4 gives 48.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return valore * (2 ^ nr_bit)
    End Function

    ''' <summary>
    ''' Releases the serial port on close if a connection check left it open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If (mCom.Serial_isOpen()) Then
            mCom.Serial_Close()
        End If
    End Sub

    ''' <summary>
    ''' Moves forward along the page chain 0→1, 3→4→5→13→14→12→6; on page 11 it tries a manual
    ''' connection. Other pages are left unchanged before the page is redrawn.
    ''' </summary>
    Private Sub btnAvanti_Click(sender As System.Object, e As System.EventArgs) Handles btnAvanti.Click
        If (stato = 0) Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf (stato = 3) Then
            stato = 4
            ' The per-channel visibility is refreshed every time a channel page is entered, so
            ' controls match the current type selections.
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 4) Then
            stato = 5

            AbilitaVisualizzazioneValorePredefinito()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf (stato = 5) Then
            stato = 13
            AbilitaVisualizzazioneValorePredefinito()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf (stato = 12) Then
            stato = 6
            'metto il salvataggio delle variabili in eeprom
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True


        ElseIf (stato = 13) Then
            stato = 14
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf (stato = 14) Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf (stato = 11) Then
            ' Re-enables the online-only buttons before trying the connection.
            setOffline(False)
            Try
                Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                ' The baud text is taken up to the first space of the combo item, so an item like
                ' "9600 baud" gives "9600"; an item with no space makes Substring throw, which the
                ' Catch handles.
                baud = baud.Substring(0, baud.IndexOf(" "))
                If (checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, cmbModbusParity.SelectedIndex, numModbusAddr.Value)) Then
                    ' The port is probed twice: first for a reply whose high byte is 24, then
                    ' again with more retries to read the firmware byte into fw. check_fw_rel
                    ' closes the port afterwards.
                    If (check_fw_rel(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, cmbModbusParity.SelectedIndex, numModbusAddr.Value)) Then
                        Timer2.Stop()
                        stato = 7
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True

                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baud + " Parity : " + cmbModbusParity.SelectedItem)
                        showStatoConnesso()
                    Else
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                ' On an exception stato stays at 11, so nuovaTab redisplays the same connection
                ' page.
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso
            End Try
        End If
        ' Always runs last, so whatever page stato now names replaces the visible one.
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Applies the same rule to each of the eight channels. A type at index 0 hides the forced
    ''' value, locks fault behaviour to index 1, zeroes the value and sets EnableN = 1. Any other
    ''' type unlocks fault behaviour with EnableN = 0 and shows the forced value only when fault
    ''' behaviour is at index 0.
    ''' </summary>
    Private Sub AbilitaVisualizzazioneValorePredefinito()
        If (Me.ComboBoxTipo1.SelectedIndex = 0) Then
            Me.LabelValoreRestituito1.Visible = False
            Me.NumericUpDownForzaturaVal1.Visible = False
            Me.ComboBoxComportamentoGuasto1.Enabled = False
            Me.ComboBoxComportamentoGuasto1.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal1.Value = 0
            Enable1 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto1.SelectedIndex = 0) Then
                LabelValoreRestituito1.Visible = True
                NumericUpDownForzaturaVal1.Visible = True
                Me.ComboBoxComportamentoGuasto1.Enabled = True
                Enable1 = 0
            Else
                LabelValoreRestituito1.Visible = False
                NumericUpDownForzaturaVal1.Visible = False
                Me.ComboBoxComportamentoGuasto1.Enabled = True
                Enable1 = 0
            End If
        End If
        If (Me.ComboBoxTipo2.SelectedIndex = 0) Then
            Me.LabelValoreRestituito2.Visible = False
            Me.NumericUpDownForzaturaVal2.Visible = False
            Me.ComboBoxComportamentoGuasto2.Enabled = False
            Me.ComboBoxComportamentoGuasto2.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal2.Value = 0
            Enable2 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto2.SelectedIndex = 0) Then
                LabelValoreRestituito2.Visible = True
                NumericUpDownForzaturaVal2.Visible = True
                Me.ComboBoxComportamentoGuasto2.Enabled = True
                Enable2 = 0
            Else
                LabelValoreRestituito2.Visible = False
                NumericUpDownForzaturaVal2.Visible = False
                Me.ComboBoxComportamentoGuasto2.Enabled = True
                Enable2 = 0
            End If
        End If

        If (Me.ComboBoxTipo3.SelectedIndex = 0) Then
            Me.LabelValoreRestituito3.Visible = False
            Me.NumericUpDownForzaturaVal3.Visible = False
            Me.ComboBoxComportamentoGuasto3.Enabled = False
            Me.ComboBoxComportamentoGuasto3.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal3.Value = 0
            Enable3 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto3.SelectedIndex = 0) Then
                LabelValoreRestituito3.Visible = True
                NumericUpDownForzaturaVal3.Visible = True
                Me.ComboBoxComportamentoGuasto3.Enabled = True
                Enable3 = 0
            Else
                LabelValoreRestituito3.Visible = False
                NumericUpDownForzaturaVal3.Visible = False
                Me.ComboBoxComportamentoGuasto3.Enabled = True
                Enable3 = 0
            End If
        End If

        If (Me.ComboBoxTipo4.SelectedIndex = 0) Then
            Me.LabelValoreRestituito4.Visible = False
            Me.NumericUpDownForzaturaVal4.Visible = False
            Me.ComboBoxComportamentoGuasto4.Enabled = False
            Me.ComboBoxComportamentoGuasto4.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal4.Value = 0
            Enable4 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto4.SelectedIndex = 0) Then
                LabelValoreRestituito4.Visible = True
                NumericUpDownForzaturaVal4.Visible = True
                Me.ComboBoxComportamentoGuasto4.Enabled = True
                Enable4 = 0
            Else
                LabelValoreRestituito4.Visible = False
                NumericUpDownForzaturaVal4.Visible = False
                Me.ComboBoxComportamentoGuasto4.Enabled = True
                Enable4 = 0
            End If
        End If

        If (Me.ComboBoxTipo5.SelectedIndex = 0) Then
            Me.LabelValoreRestituito5.Visible = False
            Me.NumericUpDownForzaturaVal5.Visible = False
            Me.ComboBoxComportamentoGuasto5.Enabled = False
            Me.ComboBoxComportamentoGuasto5.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal5.Value = 0
            Enable5 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto5.SelectedIndex = 0) Then
                LabelValoreRestituito5.Visible = True
                NumericUpDownForzaturaVal5.Visible = True
                Me.ComboBoxComportamentoGuasto5.Enabled = True
                Enable5 = 0
            Else
                LabelValoreRestituito5.Visible = False
                NumericUpDownForzaturaVal5.Visible = False
                Me.ComboBoxComportamentoGuasto5.Enabled = True
                Enable5 = 0
            End If
        End If

        If (Me.ComboBoxTipo6.SelectedIndex = 0) Then
            Me.LabelValoreRestituito6.Visible = False
            Me.NumericUpDownForzaturaVal6.Visible = False
            Me.ComboBoxComportamentoGuasto6.Enabled = False
            Me.ComboBoxComportamentoGuasto6.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal6.Value = 0
            Enable6 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto6.SelectedIndex = 0) Then
                LabelValoreRestituito6.Visible = True
                NumericUpDownForzaturaVal6.Visible = True
                Me.ComboBoxComportamentoGuasto6.Enabled = True
                Enable6 = 0
            Else
                LabelValoreRestituito6.Visible = False
                NumericUpDownForzaturaVal6.Visible = False
                Me.ComboBoxComportamentoGuasto6.Enabled = True
                Enable6 = 0
            End If
        End If

        If (Me.ComboBoxTipo7.SelectedIndex = 0) Then
            Me.LabelValoreRestituito7.Visible = False
            Me.NumericUpDownForzaturaVal7.Visible = False
            Me.ComboBoxComportamentoGuasto7.Enabled = False
            Me.ComboBoxComportamentoGuasto7.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal7.Value = 0
            Enable7 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto7.SelectedIndex = 0) Then
                LabelValoreRestituito7.Visible = True
                NumericUpDownForzaturaVal7.Visible = True
                Me.ComboBoxComportamentoGuasto7.Enabled = True
                Enable7 = 0
            Else
                LabelValoreRestituito7.Visible = False
                NumericUpDownForzaturaVal7.Visible = False
                Me.ComboBoxComportamentoGuasto7.Enabled = True
                Enable7 = 0
            End If
        End If

        If (Me.ComboBoxTipo8.SelectedIndex = 0) Then
            Me.LabelValoreRestituito8.Visible = False
            Me.NumericUpDownForzaturaVal8.Visible = False
            Me.ComboBoxComportamentoGuasto8.Enabled = False
            Me.ComboBoxComportamentoGuasto8.SelectedIndex = 1
            Me.NumericUpDownForzaturaVal8.Value = 0
            Enable8 = 1
        Else
            If (Me.ComboBoxComportamentoGuasto8.SelectedIndex = 0) Then
                LabelValoreRestituito8.Visible = True
                NumericUpDownForzaturaVal8.Visible = True
                Me.ComboBoxComportamentoGuasto8.Enabled = True
                Enable8 = 0
            Else
                LabelValoreRestituito8.Visible = False
                NumericUpDownForzaturaVal8.Visible = False
                Me.ComboBoxComportamentoGuasto8.Enabled = True
                Enable8 = 0
            End If
        End If


    End Sub

    ''' <summary>
    ''' Disables the protocol group box while cmbMBon is at its first entry, and enables it for any
    ''' other choice.
    ''' </summary>
    Private Sub stato12()
        If (cmbMBon.SelectedIndex = 0) Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Appends the firmware byte read by check_fw_rel to the connected text, so fw must be set
    ''' before this is called.
    ''' </summary>
    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        txtStato.Text += String.Format("{0}", fw)

    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub

    ''' <summary>
    ''' Keeps exactly one visible page: the current one is removed and tabs(stato) is added. stato
    ''' must be a valid index into tabs.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
    End Sub

    ''' <summary>
    ''' Fills the port combo with the detected ports and probes each at 2400 baud, no parity,
    ''' address 1; the status text is set to not connected on every path.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        Dim coms As String() = mCom.Get_Serial()
        ' Sorting then reversing gives descending string order, not numeric order, so "COM2" comes
        ' before "COM10".
        Array.Sort(coms)
        Array.Reverse(coms)
        If (coms.Length > 0) Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(coms)
            cmbModbusCom.SelectedIndex = 0
            For i As Integer = 0 To coms.Length() - 1
                If (checkConnected(coms(i), 2400, 0, 1)) Then
                    txtStato.Text = My.Resources.StNonConnesso
                    Return False
                End If
            Next

        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return False

    End Function

    ''' <summary>
    ''' Starts the automatic search on page 2. Both navigation buttons are disabled, and the port
    ''' list and progress counters are reset before Timer3 drives one probe per tick.
    ''' </summary>
    Private Sub btnRicercaAut_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaAut.Click
        stato = 2
        nuovaTab()
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0
        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ricautComs = mCom.Get_Serial()
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        If (ricautComs.Length > 0) Then
            ricautIndCom = 0
            ra_index = 0
            ' ra_newAddr False makes the first tick load the address range of entry 0.
            ra_newAddr = False

            Dim count As Integer = 0
            Dim addrstart As String
            Dim addrend As String
            Dim entry As String
            ' Each ra_values entry is parsed as "baudIndex,parity,start-end"; only the address
            ' span counts here, so "0,0,1-3" adds 3.
            For i As Integer = 0 To ra_values.Length - 1
                entry = ra_values(i)
                'elimino baud e parity
                entry = entry.Substring(entry.IndexOf(",") + 1)
                entry = entry.Substring(entry.IndexOf(",") + 1)

                addrstart = entry.Substring(0, entry.IndexOf("-"))
                addrend = entry.Substring(entry.IndexOf("-") + 1)
                count += CInt(addrend) - CInt(addrstart) + 1
            Next
            ' The total probes is ports × addresses across all entries: 2 ports with ranges 1-3
            ' and 5-5 give 2 × 4 = 8.
            ra_total = ricautComs.Length * count
            ra_tent = 1
            Timer3.Start()
        Else
            ' With no serial ports found the wizard goes back to page 1 without starting the
            ' timer.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' Passes the tick straight to Timer2_action.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs)
        Timer2_action()
    End Sub

    'controlla se connesso con com, baud, p ed addr
    Private Function checkConnected(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean
        ' Reopens the port with the given settings and reads holding register 0 once, with one
        ' retry and a 300 timeout. Success needs one word whose high byte is 24, and only then is
        ' the port left open. Any other reply or exception closes the port and returns False.
        Try
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
            Dim mypar As Parity
            ' Parity index 0 means None, 2 means Even, and any other value (including 1) means
            ' Odd.
            If (p = 0) Then
                mypar = Parity.None
            ElseIf (p = 2) Then
                mypar = Parity.Even
            Else
                mypar = Parity.Odd
            End If
            mCom.Serial_Open(com, baud, mypar, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr
            Dim reply As Integer() = mRtu.Read_Holding_Registers(0, 1)
            ' Integer division by 256 keeps the high byte: a reply of 6149 gives 6149 \ 256 = 24.
            If (reply.Length = 1 AndAlso reply(0) \ 256 = 24) Then
                Return True
            Else
                mCom.Serial_Close()
                Return False
            End If
        Catch ex As Exception
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
            Return False
        End Try
    End Function

    'controlla se connesso con com, baud, p ed addr
    Private Function check_fw_rel(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean
        ' Repeats the register-0 read with 3 retries and an 800 timeout. It stores the low byte in
        ' fw and returns True only when the high byte is 24, and it closes the port on every path.
        Try
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
            Dim mypar As Parity
            If (p = 0) Then
                mypar = Parity.None
            ElseIf (p = 2) Then
                mypar = Parity.Even
            Else
                mypar = Parity.Odd
            End If
            mCom.Serial_Open(com, baud, mypar, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800
            mRtu.Address = addr
            Dim reply As Integer() = mRtu.Read_Holding_Registers(0, 1)
            If (reply.Length = 1) Then
                ' The low byte is kept as fw: 6149 And 255 = 5.
                fw = reply(0) And 255
                reply(0) = (reply(0) And 65280) / 256
                If (reply(0) <> 24) Then
                    mCom.Serial_Close()
                    Return False

                Else
                    mCom.Serial_Close()
                    Return True

                End If
            End If
            ' Reached when the reply does not hold exactly one word.
            mCom.Serial_Close()
            Return False
        Catch ex As Exception
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
            Return False
        End Try
    End Function



    ''' <summary>
    ''' Steps back along the page chain, with 12→14, 6→12 and 13→5 reversing the forward order.
    ''' Pages 7, 8 and 11 return to page 1. Page 10 also stops Timer2, Timer3 and Timer4.
    ''' </summary>
    Private Sub btnIndietro_Click(sender As System.Object, e As System.EventArgs) Handles btnIndietro.Click
        If (stato = 0) Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf (stato = 1) Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf (stato = 3) Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf (stato = 4) Then
            stato = 3
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 5) Then
            stato = 4
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 6) Then
            stato = 12
            ' stato12 runs here so the protocol group box reflects cmbMBon when page 12 is shown
            ' again.
            stato12() 'abilito a disablitare il protocollo
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 7) Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf (stato = 8) Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf (stato = 9) Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf (stato = 10) Then
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf (stato = 11) Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
        ElseIf (stato = 12) Then
            stato = 14
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 13) Then
            stato = 5

            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf (stato = 14) Then
            stato = 13
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf (stato = 17) Then
            stato = 9
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True

        End If
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Jumps straight to page 7 and switches to offline mode, leaving only btnSendStrum enabled
    ''' among the device buttons.
    ''' </summary>
    Private Sub btnOffline_Click(sender As System.Object, e As System.EventArgs) Handles btnOffline.Click
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub


    ''' <summary>
    ''' Stores the mode in offline; offline disables test, load and send-configuration buttons, and
    ''' btnSendStrum stays enabled in both modes.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If (b) Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs one probe per tick. The timer is stopped first and restarted only at the end, so the
    ''' next probe waits until this one's blocking serial calls are done. The order is address
    ''' within entry, entry within port, then the next port.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        ' Progress is attempts over total: on the first of 8 probes the bar gets 1*100/8, about
        ' 12.
        pBarRicercaAut.Value = ra_tent * 100 / ra_total
        ra_tent += 1

        Dim entry As String = ra_values(ra_index)

        ' The first field is an index into cmbModbusBaud, not a rate. The rate is read from that
        ' item's text up to the first space, and the index is kept in baud to reselect the combo
        ' on success.
        Dim baudstring As String = entry.Substring(0, entry.IndexOf(","))
        Dim baud As Integer = Integer.Parse(baudstring)
        entry = entry.Substring(entry.IndexOf(",") + 1)
        baudstring = cmbModbusBaud.Items(Integer.Parse(baudstring))
        baudstring = baudstring.Substring(0, baudstring.IndexOf(" "))

        Dim parstring As String = entry.Substring(0, entry.IndexOf(","))
        entry = entry.Substring(entry.IndexOf(",") + 1)

        Dim addrstart As String = entry.Substring(0, entry.IndexOf("-"))
        Dim addrend As String = entry.Substring(entry.IndexOf("-") + 1)
        ' The start and end addresses are loaded only when a new entry begins, so ra_addr keeps
        ' counting up across ticks within one entry.
        If (ra_newAddr = False) Then
            ra_addr = addrstart
            ra_addr_max = addrend
            ra_newAddr = True
        End If

        ' parstring and baudstring are passed as text to the Integer parameters and are converted
        ' on the call.
        If (checkConnected(ricautComs(ricautIndCom), baudstring, parstring, ra_addr)) Then

            If (check_fw_rel(ricautComs(ricautIndCom), baudstring, parstring, ra_addr)) Then
                Timer2.Stop()

                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                cmbModbusCom.SelectedIndex = ricautIndCom
                cmbModbusBaud.SelectedIndex = baud
                cmbModbusParity.SelectedIndex = parstring
                numModbusAddr.Value = ra_addr
                stato = 7
                btnIndietro.Enabled = True
                ' After a successful search both Avanti and Indietro are enabled on page 7, and
                ' the combos show the port, baud, parity and address that answered.
                btnAvanti.Enabled = True
                nuovaTab()
                visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baudstring + " Parity : " + cmbModbusParity.SelectedItem)
                showStatoConnesso()

                Return 'esce
            Else
                ' A device that passes the first check but fails the firmware check ends the whole
                ' search on page 1.
                visualizzaMsg(My.Resources.FwError)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                Return 'esce
            End If
        End If

        'se non trovato proseguo
        ra_addr += 1
        ' Past the end of the range, the scan moves to the next entry, and past the last entry to
        ' the next port with entry 0. After the last port it reports not found and stops without
        ' restarting the timer.
        If (ra_addr > ra_addr_max) Then 'porto ad indice successivo
            ra_index += 1
            If (ra_index = ra_values.Length) Then 'porto ad indice porta succ
                ricautIndCom += 1
                If (ricautIndCom = ricautComs.Length) Then
                    'lanciare msg non trovato
                    visualizzaMsg(My.Resources.NonTrovatoZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1
                    nuovaTab()
                    btnIndietro.Enabled = True
                    btnAvanti.Enabled = False
                    Return 'esce
                Else
                    ra_index = 0
                End If
            End If
            ra_newAddr = False
        End If
        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Opens page 3 for a new configuration; the channel visibility is set from the current
    ''' selections before loadCfgDefFromFile runs, and the page is switched last.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 3
        AbilitaVisualizzazioneValorePredefinito()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        loadCfgDefFromFile()
        nuovaTab()

    End Sub


End Class
