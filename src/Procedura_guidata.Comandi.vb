Imports System.IO
Imports System.Reflection

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Variabili"
    ''' <summary>
    ''' Serial port wrapper used in two ways: Timer2_action asks it for the port names, and
    ''' sendModbus opens and closes it for each transfer. sendModbus closes it first if it is still
    ''' open, so a transfer always starts on a freshly opened port.
    ''' </summary>
    Dim mCom As New Controlli.clsSeriale
    ''' <summary>
    ''' Modbus link that sends over mCom. sendModbus calls Modbus_setSerial with mCom after each
    ''' open and sets its retries, address and timeout before the first write, so those settings
    ''' must come before any Write_Single_Register call.
    ''' </summary>
    Dim mRtu As New Controlli.clsModbus
    Dim tabs() As TabPage = {}

    ''' <summary>
    ''' Current wizard step. Each handler in this class that calls nuovaTab sets stato first,
    ''' because nuovaTab shows the page for that step. showHelp also uses stato, as text, as its
    ''' help key. Values set here include 1 (not connected), 2, 6, 7, 8, 11 and 17.
    ''' </summary>
    Dim stato As Integer = 0

    ''' <summary>
    ''' INI section that loadCfgDefFromFile reads. The Key strings below are the key names in that
    ''' section, and each must match the file text exactly or the lookup falls back to an empty
    ''' string.
    ''' </summary>
    Dim sezMain As String = "CONFIGURATION"
    Dim KeyInputType1 As String = "INPUT1 TYPE"
    Dim KeyInputType2 As String = "INPUT2 TYPE"
    Dim KeyInputType3 As String = "INPUT3 TYPE"
    Dim KeyInputType4 As String = "INPUT4 TYPE"
    Dim KeyInputType5 As String = "INPUT5 TYPE"
    Dim KeyInputType6 As String = "INPUT6 TYPE"
    Dim KeyInputType7 As String = "INPUT7 TYPE"
    Dim KeyInputType8 As String = "INPUT8 TYPE"
    Dim KeyUnit1_2 As String = "MEASURE UNIT INPUT 1 AND 2"
    Dim KeyUnit3_4 As String = "MEASURE UNIT INPUT 3 AND 4"
    Dim KeyUnit5_6 As String = "MEASURE UNIT INPUT 5 AND 6"
    Dim KeyUnit7_8 As String = "MEASURE UNIT INPUT 7 AND 8"
    Dim KeyCompensation1_2 As String = "COMPENSATION INPUT 1 AND 2"
    Dim KeyCompensation3_4 As String = "COMPENSATION INPUT 3 AND 4"
    Dim KeyCompensation5_6 As String = "COMPENSATION INPUT 5 AND 6"
    Dim KeyCompensation7_8 As String = "COMPENSATION INPUT 7 AND 8"
    Dim KeyFrequency As String = "FREQUENCY"
    Dim KeyFilter1_2 As String = "FILTER TYPE INPUT 1 AND 2"
    Dim KeyFilter3_4 As String = "FILTER TYPE INPUT 3 AND 4"
    Dim KeyFilter5_6 As String = "FILTER TYPE INPUT 5 AND 6"
    Dim KeyFilter7_8 As String = "FILTER TYPE INPUT 7 AND 8"
    Dim KeyEnable1 As String = "ENABLE INPUT1"
    Dim KeyEnable2 As String = "ENABLE INPUT2"
    Dim KeyEnable3 As String = "ENABLE INPUT3"
    Dim KeyEnable4 As String = "ENABLE INPUT4"
    Dim KeyEnable5 As String = "ENABLE INPUT5"
    Dim KeyEnable6 As String = "ENABLE INPUT6"
    Dim KeyEnable7 As String = "ENABLE INPUT7"
    Dim KeyEnable8 As String = "ENABLE INPUT8"
    Dim KeyFailAction1 As String = "FAIL ACTION INPUT1"
    Dim KeyFailAction2 As String = "FAIL ACTION INPUT2"
    Dim KeyFailAction3 As String = "FAIL ACTION INPUT3"
    Dim KeyFailAction4 As String = "FAIL ACTION INPUT4"
    Dim KeyFailAction5 As String = "FAIL ACTION INPUT5"
    Dim KeyFailAction6 As String = "FAIL ACTION INPUT6"
    Dim KeyFailAction7 As String = "FAIL ACTION INPUT7"
    Dim KeyFailAction8 As String = "FAIL ACTION INPUT8"
    Dim KeyFailVault1 As String = "FAIL VAULT INPUT1"
    Dim KeyFailVault2 As String = "FAIL VAULT INPUT2"
    Dim KeyFailVault3 As String = "FAIL VAULT INPUT3"
    Dim KeyFailVault4 As String = "FAIL VAULT INPUT4"
    Dim KeyFailVault5 As String = "FAIL VAULT INPUT5"
    Dim KeyFailVault6 As String = "FAIL VAULT INPUT6"
    Dim KeyFailVault7 As String = "FAIL VAULT INPUT7"
    Dim KeyFailVault8 As String = "FAIL VAULT INPUT8"
    Dim KeyFloatingPointType As String = "FLOATING POINT TYPE"

    ''' <summary>
    ''' Keys for the Modbus part of the same section. loadCfgDefFromFile reads them into cmbMBon,
    ''' the new address, the new baud, the new parity and the response delay controls.
    ''' </summary>
    Dim keyModConfiguration As String = "MODBUS CONFIGURATION"
    Dim keyModAddr As String = "MODBUS ADDRESS"
    Dim keyModBaud As String = "MODBUS BAUD"
    Dim keyModParity As String = "MODBUS PARITY"
    Dim keyModResponse As String = "MODBUS RESPONSE"

    Dim VALIs() As Integer = {}
    Dim dimVALIS As Integer = 0

    ''' <summary>
    ''' Working folder. ToolStripMenuItem1_Click reloads it from the INI file and writes it back
    ''' only after the folder dialog returns OK.
    ''' </summary>
    Dim wkdir As String = ""

    Dim Enable1 As Integer = 0
    Dim Enable2 As Integer = 0
    Dim Enable3 As Integer = 0
    Dim Enable4 As Integer = 0
    Dim Enable5 As Integer = 0
    Dim Enable6 As Integer = 0
    Dim Enable7 As Integer = 0
    Dim Enable8 As Integer = 0

    ' array indirizzi e velocità possibili durante la ricerca automatica
    Dim ra_values() As String = {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}
    Dim ra_index As Integer = 0
    Dim ra_addr As Integer = 0
    Dim ra_addr_max As Integer = 0
    Dim ra_total As Integer = 0
    Dim ra_tent As Integer = 0
    Dim ra_newAddr As Boolean = True
    ''' <summary>
    ''' When True, Btn_InviaCfg and btn_sendClone call ricercaOffline before sending and act on its
    ''' result. btnRicercaMan clears it through setOffline(False).
    ''' </summary>
    Dim offline As Boolean = False

#End Region

#Region "Costruttore e Init"
    ''' <summary>
    ''' Builds the INI path one Path.Combine at a time under the user's Personal (Documents) folder,
    ''' then sets the thread cultures before InitializeComponent. Localised resources the designer
    ''' code loads from My.Resources therefore use the saved language.
    ''' </summary>
    Sub New()

        inifile = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dratefen")
        inifile = Path.Combine(inifile, "EasyZ8TC")
        inifile = Path.Combine(inifile, "Easy_Z_8TC.ini")

        ' The saved language comes from the INI file, with "en" when the key is missing. If
        ' reading the file or creating the culture throws, for example because the stored name is
        ' not a valid culture, the Catch falls back to "en" for both cultures.
        Try
            cult = INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            ' CurrentCulture controls number and date parsing and formatting. This includes the
            ' implicit String to Decimal conversions in loadCfgDefFromFile, so a decimal separator
            ' in the INI file is read by the rules of the chosen language. CurrentUICulture
            ' selects the My.Resources strings.
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try
        ' Chiamata richiesta da Progettazione Windows.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Me.SetStyle(ControlStyles.UserPaint Or _
                    ControlStyles.AllPaintingInWmPaint Or _
                    ControlStyles.EnableNotifyMessage Or _
                    ControlStyles.OptimizedDoubleBuffer, True)
        ' UpdateStyles applies the SetStyle flags just set. Together they make the form paint
        ' itself through an off-screen buffer, which keeps the many Visible toggles from
        ' flickering.
        Me.UpdateStyles()
    End Sub
#End Region

#Region "Menu"

    ''' <summary>
    ''' Reads the folder from the INI file again instead of using the field, so the dialog opens at
    ''' the last saved folder. If the user cancels, wkdir keeps the INI value and nothing is
    ''' written.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim f As New FolderBrowserDialog
        f.Description = My.Resources.WorkDir
        f.SelectedPath = wkdir
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            wkdir = f.SelectedPath
            INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Stopping Timer3 first keeps a late tick from acting after the step has changed. The wizard
    ''' then returns to step 1 with both navigation buttons disabled.
    ''' </summary>
    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()

        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' All three timers are stopped before going back to step 1, so no pending tick runs against
    ''' the new page. Both navigation buttons are enabled here, unlike in btnStopRicAut_Click.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

#Region "Aggiornamento"
    ''' <summary>
    ''' Skips the first character and reads the next three as single-digit major, minor and build,
    ''' with revision 0. For example "v123" gives 1.2.3.0. A string shorter than four characters
    ''' makes Substring throw, and a non-digit makes CInt throw. The caller's Catch handles both.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As Version
        Return New Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function

    ''' <summary>
    ''' The update source path or URL and the expected root element name both come from the INI
    ''' file. The loop fills v and url from the text of the version and url elements. If the root
    ''' name does not match, the loop is skipped and v stays Nothing.
    ''' </summary>
    Private Sub checkVersione()
        Dim v As Version = Nothing, url As String = ""
        Dim reader As Xml.XmlTextReader = Nothing

        Try
            Dim updateFile As String
            updateFile = INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            reader = New Xml.XmlTextReader(updateFile)
            ' With no resolver, external resources referenced by the document are not fetched
            ' while it is read.
            reader.XmlResolver = Nothing
            reader.MoveToContent()
            Dim nodeName As String = ""
            If reader.NodeType = Xml.XmlNodeType.Element And reader.Name = INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                ' nodeName remembers the last element opened, so each text node is matched to its
                ' parent element. If an element appears more than once, the later value overwrites
                ' the earlier one.
                Do While (reader.Read())
                    If reader.NodeType = Xml.XmlNodeType.Element Then
                        nodeName = reader.Name
                    ElseIf (reader.NodeType = Xml.XmlNodeType.Text) And (reader.HasValue) Then
                        If nodeName = "version" Then
                            v = convertVersionDratefen(reader.Value)
                        ElseIf nodeName = "url" Then
                            url = reader.Value
                        End If
                    End If
                Loop
            End If
            ' The reader is closed before any message box opens, so the file or connection is not
            ' held while the user answers.
            reader.Close()

            If Assembly.GetExecutingAssembly.GetName.Version.CompareTo(v) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    ' Process.Start hands the url to the shell, which opens it with the default
                    ' handler.
                    System.Diagnostics.Process.Start(url)
                End If
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            ' Needed because the Close after the loop is skipped when an exception is thrown
            ' earlier. reader is Nothing only when the constructor itself failed.
            If reader IsNot Nothing Then reader.Close()
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try
    End Sub
#End Region


#Region "Stato switch indirizzo e baud"
    ''' <summary>
    ''' Index 0 of cmbMBon shows the plain baud and address labels and hides the ten switch labels
    ''' and pictures. Any other index does the reverse, so exactly one of the two views is visible.
    ''' </summary>
    Private Sub stato6()
        If cmbMBon.SelectedIndex = 0 Then
            labelSwitchAddr1.Visible = False
            labelSwitchAddr2.Visible = False
            labelSwitchAddr3.Visible = False
            labelSwitchAddr4.Visible = False
            labelSwitchAddr5.Visible = False
            labelSwitchAddr6.Visible = False
            labelSwitchAddr7.Visible = False
            labelSwitchAddr8.Visible = False
            labelSwitchAddr9.Visible = False
            labelSwitchAddr10.Visible = False

            picSwitchAddr1.Visible = False
            picSwitchAddr2.Visible = False
            picSwitchAddr3.Visible = False
            picSwitchAddr4.Visible = False
            picSwitchAddr5.Visible = False
            picSwitchAddr6.Visible = False
            picSwitchAddr7.Visible = False
            picSwitchAddr8.Visible = False
            picSwitchAddr9.Visible = False
            picSwitchAddr10.Visible = False

            LabelBaud.Visible = True
            LabelAddr.Visible = True
        Else
            labelSwitchAddr1.Visible = True
            labelSwitchAddr2.Visible = True
            labelSwitchAddr3.Visible = True
            labelSwitchAddr4.Visible = True
            labelSwitchAddr5.Visible = True
            labelSwitchAddr6.Visible = True
            labelSwitchAddr7.Visible = True
            labelSwitchAddr8.Visible = True
            labelSwitchAddr9.Visible = True
            labelSwitchAddr10.Visible = True

            picSwitchAddr1.Visible = True
            picSwitchAddr2.Visible = True
            picSwitchAddr3.Visible = True
            picSwitchAddr4.Visible = True
            picSwitchAddr5.Visible = True
            picSwitchAddr6.Visible = True
            picSwitchAddr7.Visible = True
            picSwitchAddr8.Visible = True
            picSwitchAddr9.Visible = True
            picSwitchAddr10.Visible = True

            LabelBaud.Visible = False
            LabelAddr.Visible = False

        End If


    End Sub
#End Region


    ''' <summary>
    ''' The help file must sit beside the executable. The keyword is read from section sezHelp
    ''' followed by the culture name, under a key equal to stato. For example, stato 8 with culture
    ''' "it" reads key "8" from sezHelp &amp; "it". If the keyword call throws, the help opens
    ''' without a keyword.
    ''' </summary>
    Private Sub showHelp()
        Dim chiave As String
        Dim f As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)

        Try
            chiave = INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")
            Help.ShowHelp(Me, f, HelpNavigator.KeywordIndex, chiave)
        Catch ex As Exception
            Help.ShowHelp(Me, f)
        End Try

    End Sub

#Region "Timer rileva seriali"

    ''' <summary>
    ''' The port list is rebuilt on each call, sorted and then reversed, so COM1 and COM3 are listed
    ''' as COM3, COM1. The old selection is restored by position, not by name, so a port that
    ''' appears or disappears can shift which port is selected.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim selI As Integer = cmbModbusCom.SelectedIndex
            Dim a() As String = mCom.Get_Serial
            Array.Sort(a)
            Array.Reverse(a)
            cmbModbusCom.Items.Clear()
            For i = 0 To a.Length - 1
                cmbModbusCom.Items.Add(a(i))
            Next
            ' If the old index is now past the end of the list, the assignment throws. The empty
            ' Catch then leaves the list filled but with nothing selected. Errors are swallowed so
            ' a timer tick never opens a dialog.
            If a.Length > 0 Then cmbModbusCom.SelectedIndex = selI
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Polls the ports while Timer2 runs, so a USB adapter plugged in during the wizard shows up in
    ''' the list.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub
#End Region

    ''' <summary>
    ''' Step 8 allows only going back.
    ''' </summary>
    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Returns to the configuration menu step 7, with only back available.
    ''' </summary>
    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True

        nuovaTab()

    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Step 11 starts with parity index 0, which sendModbus maps to None, and baud index 4. The
    ''' port list is filled at once, and Timer2 then keeps refreshing it.
    ''' </summary>
    Private Sub btnRicercaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    ''' <summary>
    ''' In offline mode a failed ricercaOffline stops the send with a message. Otherwise the clone
    ''' target address is copied from numAddrSendMult into the new address control that sendModbus
    ''' writes to register 51.
    ''' </summary>
    Private Sub btn_sendClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click

        If offline Then
            If Not ricercaOffline() Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Exit Sub
            End If
        End If

        ' Changing the index fires cmbMBon_SelectedIndexChanged, which enables the protocol group
        ' box.
        cmbMBon.SelectedIndex = 1 'protocollo modbus on
        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value
        pBarMult.Value = 0
        pBarMult.Visible = True
        ' sh = True lets sendModbus show its own success or error message. Only a failure changes
        ' the page, moving to step 2 with baud index 6 and restarting the port polling.
        Dim inviato As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False
        If Not inviato Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()
        End If
    End Sub


    ''' <summary>
    ''' Step 17 is the multiple-instrument send page, with only back available.
    ''' </summary>
    Private Sub btnSendMultipleStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()

        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    ''' <summary>
    ''' Index 0 disables the protocol group box, and any other index enables it.
    ''' </summary>
    Private Sub cmbMBon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMBon.SelectedIndexChanged
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' In offline mode a failed ricercaOffline moves to step 6 to pick a port. Parity and baud get
    ''' index 0 only if nothing is selected yet, which keeps an earlier choice. In the other two
    ''' branches the result of sendModbus is not used, because it reports to the user itself.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        If offline Then
            If Not ricercaOffline() Then
                stato = 6
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False

                If cmbModbusParity.SelectedIndex = -1 Then cmbModbusParity.SelectedIndex = 0
                If cmbModbusBaud.SelectedIndex = -1 Then cmbModbusBaud.SelectedIndex = 0

                Timer2_action()
                Timer2.Start()

            Else
                pBar1.Value = 0
                pBar1.Visible = True
                sendModbus(pBar1, True)
                pBar1.Value = 0
                pBar1.Visible = False
            End If
        Else
            pBar1.Value = 0
            pBar1.Visible = True
            sendModbus(pBar1, True)
            pBar1.Value = 0
            pBar1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads a signed 16-bit value as unsigned. -1 becomes 65535 and -32768 becomes 32768, while 0
    ''' or any larger value is returned unchanged, so 70000 stays 70000. Values below -65535 stay
    ''' negative.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Integer) As Integer
        If (val < 0) Then
            Return 65536 + val
        Else
            Return val
        End If
    End Function

#Region "Tipi ingresso"
    ''' <summary>
    ''' Type index 0 maps to mV index 0, and any other type maps to mV index 1. Setting the mV combo
    ''' can fire ComboBoxTipoX_mV_SelectedIndexChanged, but that handler then leaves this combo as
    ''' it is, so the two handlers do not loop. For example, type 3 sets mV to 1, and the mV handler
    ''' sees type 3, not 0, and changes nothing.
    ''' </summary>
    Private Sub ComboBoxTipo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo1.SelectedIndexChanged
        If ComboBoxTipo1.SelectedIndex = 0 Then
            ComboBoxTipo1_mV.SelectedIndex = 0
        Else
            ComboBoxTipo1_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo2.SelectedIndexChanged
        If ComboBoxTipo2.SelectedIndex = 0 Then
            ComboBoxTipo2_mV.SelectedIndex = 0
        Else
            ComboBoxTipo2_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo3.SelectedIndexChanged
        If ComboBoxTipo3.SelectedIndex = 0 Then
            ComboBoxTipo3_mV.SelectedIndex = 0
        Else
            ComboBoxTipo3_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub


    Private Sub ComboBoxTipo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo4.SelectedIndexChanged
        If ComboBoxTipo4.SelectedIndex = 0 Then
            ComboBoxTipo4_mV.SelectedIndex = 0
        Else
            ComboBoxTipo4_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo5.SelectedIndexChanged
        If ComboBoxTipo5.SelectedIndex = 0 Then
            ComboBoxTipo5_mV.SelectedIndex = 0
        Else
            ComboBoxTipo5_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo6.SelectedIndexChanged
        If ComboBoxTipo6.SelectedIndex = 0 Then
            ComboBoxTipo6_mV.SelectedIndex = 0
        Else
            ComboBoxTipo6_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo7.SelectedIndexChanged
        If ComboBoxTipo7.SelectedIndex = 0 Then
            ComboBoxTipo7_mV.SelectedIndex = 0
        Else
            ComboBoxTipo7_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxTipo8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo8.SelectedIndexChanged
        If ComboBoxTipo8.SelectedIndex = 0 Then
            ComboBoxTipo8_mV.SelectedIndex = 0
        Else
            ComboBoxTipo8_mV.SelectedIndex = 1
        End If
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    ''' <summary>
    ''' A fault action change only refreshes the default value display. sendModbus reads these
    ''' combos directly, and only index 1 sets the fault bit.
    ''' </summary>
    Private Sub ComboBoxComportamentoGuasto1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto1.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto2.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto3.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto4.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto5.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto6.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto7.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    Private Sub ComboBoxComportamentoGuasto8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto8.SelectedIndexChanged
        AbilitaVisualizzazioneValorePredefinito()
    End Sub

    ''' <summary>
    ''' Index 0 shows the full type list and turns cold junction compensation on with index 1. Any
    ''' other index shows the short mV list and forces compensation off with index 0. In sendModbus,
    ''' unit index 1 sets bit 13 and compensation index 1 sets bit 12, so a change here changes
    ''' register &amp;H35.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura1_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura1_2.SelectedIndexChanged
        If ComboBoxUnitaMisura1_2.SelectedIndex = 0 Then
            ComboBoxTipo1.Enabled = True
            ComboBoxTipo1.Visible = True
            ComboBoxTipo1_mV.Visible = False

            ComboBoxTipo2.Enabled = True
            ComboBoxTipo2.Visible = True
            ComboBoxTipo2_mV.Visible = False

            ComboBoxCompensazioneGiuntoFreddo1_2.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1
        Else
            ComboBoxTipo1.Enabled = False
            ComboBoxTipo1.Visible = False
            ComboBoxTipo1_mV.Visible = True

            ComboBoxTipo2.Enabled = False
            ComboBoxTipo2.Visible = False
            ComboBoxTipo2_mV.Visible = True

            ComboBoxCompensazioneGiuntoFreddo1_2.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 0
        End If

        ' Giving an unset mV combo index 0 fires its handler, which also sets the hidden type
        ' combo to 0. That leaves the channel disabled in register &H35 until a type is chosen.
        If ComboBoxTipo1_mV.SelectedIndex < 0 Then ComboBoxTipo1_mV.SelectedIndex = 0
        If ComboBoxTipo2_mV.SelectedIndex < 0 Then ComboBoxTipo2_mV.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Same rules as the 1_2 handler, for inputs 3 and 4 and register &amp;H36.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura3_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura3_4.SelectedIndexChanged
        If ComboBoxUnitaMisura3_4.SelectedIndex = 0 Then
            ComboBoxTipo3.Enabled = True
            ComboBoxTipo3.Visible = True
            ComboBoxTipo3_mV.Visible = False

            ComboBoxTipo4.Enabled = True
            ComboBoxTipo4.Visible = True
            ComboBoxTipo4_mV.Visible = False

            ComboBoxCompensazioneGiuntoFreddo3_4.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1
        Else
            ComboBoxTipo3.Enabled = False
            ComboBoxTipo3.Visible = False
            ComboBoxTipo3_mV.Visible = True

            ComboBoxTipo4.Enabled = False
            ComboBoxTipo4.Visible = False
            ComboBoxTipo4_mV.Visible = True

            ComboBoxCompensazioneGiuntoFreddo3_4.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 0
        End If

        If ComboBoxTipo3_mV.SelectedIndex < 0 Then ComboBoxTipo3_mV.SelectedIndex = 0
        If ComboBoxTipo4_mV.SelectedIndex < 0 Then ComboBoxTipo4_mV.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Same rules as the 1_2 handler, for inputs 5 and 6 and register &amp;H37.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura5_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura5_6.SelectedIndexChanged
        If ComboBoxUnitaMisura5_6.SelectedIndex = 0 Then
            ComboBoxTipo5.Enabled = True
            ComboBoxTipo5.Visible = True
            ComboBoxTipo5_mV.Visible = False

            ComboBoxTipo6.Enabled = True
            ComboBoxTipo6.Visible = True
            ComboBoxTipo6_mV.Visible = False

            ComboBoxCompensazioneGiuntoFreddo5_6.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1
        Else
            ComboBoxTipo5.Enabled = False
            ComboBoxTipo5.Visible = False
            ComboBoxTipo5_mV.Visible = True

            ComboBoxTipo6.Enabled = False
            ComboBoxTipo6.Visible = False
            ComboBoxTipo6_mV.Visible = True

            ComboBoxCompensazioneGiuntoFreddo5_6.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 0

        End If

        If ComboBoxTipo5_mV.SelectedIndex < 0 Then ComboBoxTipo5_mV.SelectedIndex = 0
        If ComboBoxTipo6_mV.SelectedIndex < 0 Then ComboBoxTipo6_mV.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Same rules as the 1_2 handler, for inputs 7 and 8 and register &amp;H38.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura7_8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura7_8.SelectedIndexChanged
        If ComboBoxUnitaMisura7_8.SelectedIndex = 0 Then
            ComboBoxTipo7.Enabled = True
            ComboBoxTipo7.Visible = True
            ComboBoxTipo7_mV.Visible = False

            ComboBoxTipo8.Enabled = True
            ComboBoxTipo8.Visible = True
            ComboBoxTipo8_mV.Visible = False

            ComboBoxCompensazioneGiuntoFreddo7_8.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1
        Else
            ComboBoxTipo7.Enabled = False
            ComboBoxTipo7.Visible = False
            ComboBoxTipo7_mV.Visible = True

            ComboBoxTipo8.Enabled = False
            ComboBoxTipo8.Visible = False
            ComboBoxTipo8_mV.Visible = True

            ComboBoxCompensazioneGiuntoFreddo7_8.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 0
        End If

        If ComboBoxTipo7_mV.SelectedIndex < 0 Then ComboBoxTipo7_mV.SelectedIndex = 0
        If ComboBoxTipo8_mV.SelectedIndex < 0 Then ComboBoxTipo8_mV.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' One handler serves all eight mV combos. sender picks which pair to update. mV index 0 forces
    ''' the type combo to 0, which sendModbus writes as a disabled channel. A non-zero mV index
    ''' moves type 0 up to type 1, which enables the channel with type bits 0. Any other type is
    ''' kept, so switching units back does not lose the chosen type.
    ''' </summary>
    Private Sub ComboBoxTipoX_mV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo1_mV.SelectedIndexChanged, ComboBoxTipo2_mV.SelectedIndexChanged, ComboBoxTipo3_mV.SelectedIndexChanged, ComboBoxTipo4_mV.SelectedIndexChanged, _
        ComboBoxTipo5_mV.SelectedIndexChanged, ComboBoxTipo6_mV.SelectedIndexChanged, ComboBoxTipo7_mV.SelectedIndexChanged, ComboBoxTipo8_mV.SelectedIndexChanged

        If sender.Equals(ComboBoxTipo1_mV) Then
            If ComboBoxTipo1_mV.SelectedIndex = 0 Then
                ComboBoxTipo1.SelectedIndex = 0
            ElseIf ComboBoxTipo1.SelectedIndex = 0 Then
                ComboBoxTipo1.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()
        ElseIf sender.Equals(ComboBoxTipo2_mV) Then
            If ComboBoxTipo2_mV.SelectedIndex = 0 Then
                ComboBoxTipo2.SelectedIndex = 0
            ElseIf ComboBoxTipo2.SelectedIndex = 0 Then
                ComboBoxTipo2.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()
        ElseIf sender.Equals(ComboBoxTipo3_mV) Then
            If ComboBoxTipo3_mV.SelectedIndex = 0 Then
                ComboBoxTipo3.SelectedIndex = 0
            ElseIf ComboBoxTipo3.SelectedIndex = 0 Then
                ComboBoxTipo3.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()
        ElseIf sender.Equals(ComboBoxTipo4_mV) Then
            If ComboBoxTipo4_mV.SelectedIndex = 0 Then
                ComboBoxTipo4.SelectedIndex = 0
            ElseIf ComboBoxTipo4.SelectedIndex = 0 Then
                ComboBoxTipo4.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()

        ElseIf sender.Equals(ComboBoxTipo5_mV) Then
            If ComboBoxTipo5_mV.SelectedIndex = 0 Then
                ComboBoxTipo5.SelectedIndex = 0
            ElseIf ComboBoxTipo5.SelectedIndex = 0 Then
                ComboBoxTipo5.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()

        ElseIf sender.Equals(ComboBoxTipo6_mV) Then
            If ComboBoxTipo6_mV.SelectedIndex = 0 Then
                ComboBoxTipo6.SelectedIndex = 0
            ElseIf ComboBoxTipo6.SelectedIndex = 0 Then
                ComboBoxTipo6.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()

        ElseIf sender.Equals(ComboBoxTipo7_mV) Then
            If ComboBoxTipo7_mV.SelectedIndex = 0 Then
                ComboBoxTipo7.SelectedIndex = 0
            ElseIf ComboBoxTipo7.SelectedIndex = 0 Then
                ComboBoxTipo7.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()

        ElseIf sender.Equals(ComboBoxTipo8_mV) Then
            If ComboBoxTipo8_mV.SelectedIndex = 0 Then
                ComboBoxTipo8.SelectedIndex = 0
            ElseIf ComboBoxTipo8.SelectedIndex = 0 Then
                ComboBoxTipo8.SelectedIndex = 1
            End If
            AbilitaVisualizzazioneValorePredefinito()

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Same help call as btnHelp, so the help key again comes from the current stato.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components holds the designer-created components, such as the timers. It is Nothing when
        ' the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
