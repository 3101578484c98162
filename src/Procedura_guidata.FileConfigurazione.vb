' Saves and restores the wizard's settings in a key/value file with the .z8tc extension, writing
' through clsINI.INI_SCRIVI and reading through clsINI.INI_LEGGI, with every key in the single
' section sezMain. Combo box choices pass through encodeCmb, which stores the item text and the
' index, and come back through decodeCmb, which restores only the index, so each combo's item list
' must keep the same order between saving and loading. Numeric up-down values are written as
' numbers and read back with CDec. After a successful load the handler sets stato to 9, calls
' nuovaTab and leaves only the back button enabled. Failures in either handler are caught and
' shown through visualizzaMsgErrore.
Imports Controlli

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "File di configurazione"

    ' Variabili che contengono i valori chiave delle varie scelte della procedura guidata.

    ' Variabili d'appoggio

    ''' <summary>
    ''' Salvataggio della configurazione su file.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveCfgFile.Click
        ' Any exception from the dialog, the file operations or the writes ends the save here, and
        ' keys already written stay in the file.
        Try
            Dim SaveFileDialog1 As New SaveFileDialog

            SaveFileDialog1.Title = My.Resources.SelSaveFile

            ' Both dialogs start in wkdir and use the same filter, so the files saved here are the
            ' ones the load dialog lists.
            SaveFileDialog1.InitialDirectory = wkdir
            SaveFileDialog1.Filter = "(*.z8tc) | *.z8tc"

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim filepath As String
                filepath = SaveFileDialog1.FileName

                ' The old file is removed and an empty one is created, so keys from an earlier
                ' save do not carry over into the new file.
                If System.IO.File.Exists(filepath) = True Then
                    System.IO.File.Delete(filepath)
                End If

                ' File.Create returns an open FileStream, and Close releases it so the INI writes
                ' below can open the same path.
                System.IO.File.Create(filepath).Close() 'CREATES THE NEW FILE.

                'Scrittura delle sezioni comuni.

                ' Sezione: Main
                ' Scrittura dei valori chiave della sezione Main.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType1, encodeCmb(ComboBoxTipo1))
                ' Every combo needs a selection: with SelectedIndex at -1, encodeCmb's Items(-1)
                ' throws and the catch stops the save with the later keys unwritten.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType2, encodeCmb(ComboBoxTipo2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType3, encodeCmb(ComboBoxTipo3))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType4, encodeCmb(ComboBoxTipo4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType5, encodeCmb(ComboBoxTipo5))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType6, encodeCmb(ComboBoxTipo6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType7, encodeCmb(ComboBoxTipo7))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyInputType8, encodeCmb(ComboBoxTipo8))
                ' Units, cold-junction compensation and filtering are stored once per channel pair
                ' (1_2, 3_4, 5_6, 7_8), giving four keys each, while input type has eight keys.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyUnit1_2, encodeCmb(ComboBoxUnitaMisura1_2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyUnit3_4, encodeCmb(ComboBoxUnitaMisura3_4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyUnit5_6, encodeCmb(ComboBoxUnitaMisura5_6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyUnit7_8, encodeCmb(ComboBoxUnitaMisura7_8))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCompensation1_2, encodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCompensation3_4, encodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCompensation5_6, encodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCompensation7_8, encodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8))
                ' The mains-rejection frequency is a single key shared by all channels.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFrequency, encodeCmb(ComboBoxReiezioneFreqRete))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFilter1_2, encodeCmb(ComboBoxFiltraggio1_2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFilter3_4, encodeCmb(ComboBoxFiltraggio3_4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFilter5_6, encodeCmb(ComboBoxFiltraggio5_6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFilter7_8, encodeCmb(ComboBoxFiltraggio7_8))

                ' Scrittura dei valori chiave di abilitazione dei canali.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable1, Enable1)
                ' The enable flags are written from the Enable1 to Enable8 variables rather than
                ' from controls, so they save whatever those variables hold at this moment.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable2, Enable2)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable3, Enable3)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable4, Enable4)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable5, Enable5)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable6, Enable6)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable7, Enable7)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyEnable8, Enable8)

                ' Scrittura dei parametri di guasto.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction1, encodeCmb(ComboBoxComportamentoGuasto1))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction2, encodeCmb(ComboBoxComportamentoGuasto2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction3, encodeCmb(ComboBoxComportamentoGuasto3))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction4, encodeCmb(ComboBoxComportamentoGuasto4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction5, encodeCmb(ComboBoxComportamentoGuasto5))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction6, encodeCmb(ComboBoxComportamentoGuasto6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction7, encodeCmb(ComboBoxComportamentoGuasto7))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailAction8, encodeCmb(ComboBoxComportamentoGuasto8))
                ' These Decimal values are written as numbers, and the load handler turns the text
                ' back into Decimal with CDec, which follows the current culture's decimal
                ' separator.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault1, NumericUpDownForzaturaVal1.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault2, NumericUpDownForzaturaVal2.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault3, NumericUpDownForzaturaVal3.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault4, NumericUpDownForzaturaVal4.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault5, NumericUpDownForzaturaVal5.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault6, NumericUpDownForzaturaVal6.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault7, NumericUpDownForzaturaVal7.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFailVault8, NumericUpDownForzaturaVal8.Value())


                'Scrittura del tipo floatingpoint
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFloatingPointType, encodeCmb(ComboBoxTipoFloatingPoint))

                ' Scrittura dei parametri della comunicazione Modbus
                clsINI.INI_SCRIVI(filepath, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
                ' The Modbus address and response delay are numbers, while baud rate, parity and
                ' cmbMBon go through encodeCmb like the other combos.
                clsINI.INI_SCRIVI(filepath, sezMain, keyModAddr, NumericUpDownModbusNewAddr.Value())
                clsINI.INI_SCRIVI(filepath, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
                clsINI.INI_SCRIVI(filepath, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                clsINI.INI_SCRIVI(filepath, sezMain, keyModResponse, NumericUpDownModbusDelayResponse.Value())
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Builds "itemText,index" from the selected item, for example "9600,3" for item "9600" at
    ''' index 3. The text before the comma only makes the file easier to read, because decodeCmb
    ''' never uses it.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Return CStr(c.Items(c.SelectedIndex)) + "," + String.Format("{0}", c.SelectedIndex)
    End Function

    ''' <summary>
    ''' Parses the part after the first comma as the index, so "9600,3" gives 3. An empty value,
    ''' such as a missing key read with the "" default, gives CInt("") and throws. An index outside
    ''' the current item list also throws. Item texts must contain no comma, or the parsed part
    ''' would include text.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, s As String)
        Dim ss As String = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CInt(ss)
    End Sub

    ''' <summary>
    ''' Caricamento della configurazione da file.
    ''' </summary>
    Private Sub btnLoadFile_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadFile.Click
        ' A missing or malformed key throws in CDec, CInt or a setter; the catch reports it, and
        ' controls updated before the failure keep their new values.
        Try
            Dim OpenFileDialog1 As New OpenFileDialog

            ' CheckFileExists makes the dialog reject names of files that do not exist, so
            ' filepath always names an existing file.
            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.Multiselect = False
            OpenFileDialog1.Title = My.Resources.SelLoadFile

            OpenFileDialog1.InitialDirectory = wkdir
            OpenFileDialog1.Filter = "(*.z8tc) | *.z8tc"

            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim filepath As String
                filepath = OpenFileDialog1.FileName

                ' Settings are read in this order: Modbus first, then channels, then fault
                ' settings, then floating point. The order decides which controls have already
                ' changed if a read fails partway through.
                decodeCmb(cmbMBon, clsINI.INI_LEGGI(filepath, sezMain, keyModConfiguration, ""))
                ' A stored number outside the control's Minimum to Maximum range makes the Value
                ' setter throw, which ends the load at this line.
                NumericUpDownModbusNewAddr.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, keyModAddr, ""))
                decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(filepath, sezMain, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(filepath, sezMain, keyModParity, ""))
                NumericUpDownModbusDelayResponse.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, keyModResponse, ""))

                decodeCmb(ComboBoxTipo1, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType1, ""))
                decodeCmb(ComboBoxTipo2, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType2, ""))
                decodeCmb(ComboBoxTipo3, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType3, ""))
                decodeCmb(ComboBoxTipo4, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType4, ""))
                decodeCmb(ComboBoxTipo5, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType5, ""))
                decodeCmb(ComboBoxTipo6, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType6, ""))
                decodeCmb(ComboBoxTipo7, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType7, ""))
                decodeCmb(ComboBoxTipo8, clsINI.INI_LEGGI(filepath, sezMain, KeyInputType8, ""))
                ' The pair keys fill the per-pair combos in the same order they were saved.
                decodeCmb(ComboBoxUnitaMisura1_2, clsINI.INI_LEGGI(filepath, sezMain, KeyUnit1_2, ""))
                decodeCmb(ComboBoxUnitaMisura3_4, clsINI.INI_LEGGI(filepath, sezMain, KeyUnit3_4, ""))
                decodeCmb(ComboBoxUnitaMisura5_6, clsINI.INI_LEGGI(filepath, sezMain, KeyUnit5_6, ""))
                decodeCmb(ComboBoxUnitaMisura7_8, clsINI.INI_LEGGI(filepath, sezMain, KeyUnit7_8, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2, clsINI.INI_LEGGI(filepath, sezMain, KeyCompensation1_2, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4, clsINI.INI_LEGGI(filepath, sezMain, KeyCompensation3_4, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6, clsINI.INI_LEGGI(filepath, sezMain, KeyCompensation5_6, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8, clsINI.INI_LEGGI(filepath, sezMain, KeyCompensation7_8, ""))
                decodeCmb(ComboBoxReiezioneFreqRete, clsINI.INI_LEGGI(filepath, sezMain, KeyFrequency, ""))
                decodeCmb(ComboBoxFiltraggio1_2, clsINI.INI_LEGGI(filepath, sezMain, KeyFilter1_2, ""))
                decodeCmb(ComboBoxFiltraggio3_4, clsINI.INI_LEGGI(filepath, sezMain, KeyFilter3_4, ""))
                decodeCmb(ComboBoxFiltraggio5_6, clsINI.INI_LEGGI(filepath, sezMain, KeyFilter5_6, ""))
                decodeCmb(ComboBoxFiltraggio7_8, clsINI.INI_LEGGI(filepath, sezMain, KeyFilter7_8, ""))

                ' Lettura dei parametri di guasto.
                decodeCmb(ComboBoxComportamentoGuasto1, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction1, ""))
                decodeCmb(ComboBoxComportamentoGuasto2, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction2, ""))
                decodeCmb(ComboBoxComportamentoGuasto3, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction3, ""))
                decodeCmb(ComboBoxComportamentoGuasto4, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction4, ""))
                decodeCmb(ComboBoxComportamentoGuasto5, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction5, ""))
                decodeCmb(ComboBoxComportamentoGuasto6, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction6, ""))
                decodeCmb(ComboBoxComportamentoGuasto7, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction7, ""))
                decodeCmb(ComboBoxComportamentoGuasto8, clsINI.INI_LEGGI(filepath, sezMain, KeyFailAction8, ""))
                ' The fault values are restored with CDec, so each saved value must still fit its
                ' control's current range.
                NumericUpDownForzaturaVal1.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault1, ""))
                NumericUpDownForzaturaVal2.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault2, ""))
                NumericUpDownForzaturaVal3.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault3, ""))
                NumericUpDownForzaturaVal4.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault4, ""))
                NumericUpDownForzaturaVal5.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault5, ""))
                NumericUpDownForzaturaVal6.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault6, ""))
                NumericUpDownForzaturaVal7.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault7, ""))
                NumericUpDownForzaturaVal8.Value = CDec(clsINI.INI_LEGGI(filepath, sezMain, KeyFailVault8, ""))

                ' The floating-point type is the last value read, so every key has loaded
                ' successfully by the time the step change below runs.
                decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(filepath, sezMain, KeyFloatingPointType, ""))

                ' stato and nuovaTab change only after every read has succeeded, so a failed load
                ' leaves the wizard's step and buttons as they were.
                stato = 9
                nuovaTab()

                ' Abilitazione del tasto di scorrimento indietro: caricato un file, l'utente può modificare, salvare e visualizzare il dispositivo.
                btnIndietro.Enabled = True
                ' Forward is disabled, so from the loaded configuration the wizard can only be
                ' moved back.
                btnAvanti.Enabled = False

            End If
        Catch ex As Exception
            ' The load error goes through the same visualizzaMsgErrore path as the save error,
            ' with its own resource message.
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

#End Region

End Class
