Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.DratefenGroupBox24.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox24, "DratefenGroupBox24")
        Me.DratefenGroupBox24.Name = "DratefenGroupBox24"
        Me.DratefenGroupBox24.TabStop = False
        Me.ComboBoxTipo2_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo2_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo2_mV, "ComboBoxTipo2_mV")
        Me.ComboBoxTipo2_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo2_mV.FormattingEnabled = True
        Me.ComboBoxTipo2_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo2_mV.Items"), resources.GetString("ComboBoxTipo2_mV.Items1")})
        Me.ComboBoxTipo2_mV.Name = "ComboBoxTipo2_mV"
        resources.ApplyResources(Me.LabelValoreRestituito2, "LabelValoreRestituito2")
        Me.LabelValoreRestituito2.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito2.Name = "LabelValoreRestituito2"
        Me.NumericUpDownForzaturaVal2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal2, "NumericUpDownForzaturaVal2")
        Me.NumericUpDownForzaturaVal2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal2.Name = "NumericUpDownForzaturaVal2"
        Me.ComboBoxComportamentoGuasto2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto2, "ComboBoxComportamentoGuasto2")
        Me.ComboBoxComportamentoGuasto2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto2.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto2.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto2.Items"), resources.GetString("ComboBoxComportamentoGuasto2.Items1")})
        Me.ComboBoxComportamentoGuasto2.Name = "ComboBoxComportamentoGuasto2"
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        Me.ComboBoxTipo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo2, "ComboBoxTipo2")
        Me.ComboBoxTipo2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo2.FormattingEnabled = True
        Me.ComboBoxTipo2.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo2.Items"), resources.GetString("ComboBoxTipo2.Items1"), resources.GetString("ComboBoxTipo2.Items2"), resources.GetString("ComboBoxTipo2.Items3"), resources.GetString("ComboBoxTipo2.Items4"), resources.GetString("ComboBoxTipo2.Items5"), resources.GetString("ComboBoxTipo2.Items6"), resources.GetString("ComboBoxTipo2.Items7"), resources.GetString("ComboBoxTipo2.Items8")})
        Me.ComboBoxTipo2.Name = "ComboBoxTipo2"
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTipo1_mV)
        Me.DratefenGroupBox11.Controls.Add(Me.LabelValoreRestituito1)
        Me.DratefenGroupBox11.Controls.Add(Me.NumericUpDownForzaturaVal1)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxComportamentoGuasto1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label76)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTipo1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label8)
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        Me.ComboBoxTipo1_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo1_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo1_mV, "ComboBoxTipo1_mV")
        Me.ComboBoxTipo1_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo1_mV.FormattingEnabled = True
        Me.ComboBoxTipo1_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo1_mV.Items"), resources.GetString("ComboBoxTipo1_mV.Items1")})
        Me.ComboBoxTipo1_mV.Name = "ComboBoxTipo1_mV"
        resources.ApplyResources(Me.LabelValoreRestituito1, "LabelValoreRestituito1")
        Me.LabelValoreRestituito1.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito1.Name = "LabelValoreRestituito1"
        Me.NumericUpDownForzaturaVal1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal1, "NumericUpDownForzaturaVal1")
        Me.NumericUpDownForzaturaVal1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal1.Name = "NumericUpDownForzaturaVal1"
        Me.ComboBoxComportamentoGuasto1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto1, "ComboBoxComportamentoGuasto1")
        Me.ComboBoxComportamentoGuasto1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto1.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto1.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto1.Items"), resources.GetString("ComboBoxComportamentoGuasto1.Items1")})
        Me.ComboBoxComportamentoGuasto1.Name = "ComboBoxComportamentoGuasto1"
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        Me.ComboBoxTipo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo1, "ComboBoxTipo1")
        Me.ComboBoxTipo1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo1.FormattingEnabled = True
        Me.ComboBoxTipo1.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo1.Items"), resources.GetString("ComboBoxTipo1.Items1"), resources.GetString("ComboBoxTipo1.Items2"), resources.GetString("ComboBoxTipo1.Items3"), resources.GetString("ComboBoxTipo1.Items4"), resources.GetString("ComboBoxTipo1.Items5"), resources.GetString("ComboBoxTipo1.Items6"), resources.GetString("ComboBoxTipo1.Items7"), resources.GetString("ComboBoxTipo1.Items8")})
        Me.ComboBoxTipo1.Name = "ComboBoxTipo1"
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        Me.ComboBoxFiltraggio1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFiltraggio1_2, "ComboBoxFiltraggio1_2")
        Me.ComboBoxFiltraggio1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio1_2.FormattingEnabled = True
        Me.ComboBoxFiltraggio1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio1_2.Items"), resources.GetString("ComboBoxFiltraggio1_2.Items1"), resources.GetString("ComboBoxFiltraggio1_2.Items2"), resources.GetString("ComboBoxFiltraggio1_2.Items3"), resources.GetString("ComboBoxFiltraggio1_2.Items4"), resources.GetString("ComboBoxFiltraggio1_2.Items5"), resources.GetString("ComboBoxFiltraggio1_2.Items6"), resources.GetString("ComboBoxFiltraggio1_2.Items7")})
        Me.ComboBoxFiltraggio1_2.Name = "ComboBoxFiltraggio1_2"
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        Me.ComboBoxUnitaMisura1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxUnitaMisura1_2, "ComboBoxUnitaMisura1_2")
        Me.ComboBoxUnitaMisura1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura1_2.FormattingEnabled = True
        Me.ComboBoxUnitaMisura1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura1_2.Items"), resources.GetString("ComboBoxUnitaMisura1_2.Items1")})
        Me.ComboBoxUnitaMisura1_2.Name = "ComboBoxUnitaMisura1_2"
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo1_2, "ComboBoxCompensazioneGiuntoFreddo1_2")
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo1_2.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo1_2.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.Name = "ComboBoxCompensazioneGiuntoFreddo1_2"
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox5)
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox25)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.ComboBoxFiltraggio3_4)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.ComboBoxUnitaMisura3_4)
        Me.TabPage3.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo3_4)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxTipo4_mV)
        Me.DratefenGroupBox5.Controls.Add(Me.LabelValoreRestituito4)
        Me.DratefenGroupBox5.Controls.Add(Me.NumericUpDownForzaturaVal4)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxComportamentoGuasto4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label14)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxTipo4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label41)
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        Me.ComboBoxTipo4_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo4_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo4_mV, "ComboBoxTipo4_mV")
        Me.ComboBoxTipo4_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo4_mV.FormattingEnabled = True
        Me.ComboBoxTipo4_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo4_mV.Items"), resources.GetString("ComboBoxTipo4_mV.Items1")})
        Me.ComboBoxTipo4_mV.Name = "ComboBoxTipo4_mV"
        resources.ApplyResources(Me.LabelValoreRestituito4, "LabelValoreRestituito4")
        Me.LabelValoreRestituito4.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito4.Name = "LabelValoreRestituito4"
        Me.NumericUpDownForzaturaVal4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal4, "NumericUpDownForzaturaVal4")
        Me.NumericUpDownForzaturaVal4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal4.Name = "NumericUpDownForzaturaVal4"
        Me.ComboBoxComportamentoGuasto4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto4, "ComboBoxComportamentoGuasto4")
        Me.ComboBoxComportamentoGuasto4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto4.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto4.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto4.Items"), resources.GetString("ComboBoxComportamentoGuasto4.Items1")})
        Me.ComboBoxComportamentoGuasto4.Name = "ComboBoxComportamentoGuasto4"
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        Me.ComboBoxTipo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo4, "ComboBoxTipo4")
        Me.ComboBoxTipo4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo4.FormattingEnabled = True
        Me.ComboBoxTipo4.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo4.Items"), resources.GetString("ComboBoxTipo4.Items1"), resources.GetString("ComboBoxTipo4.Items2"), resources.GetString("ComboBoxTipo4.Items3"), resources.GetString("ComboBoxTipo4.Items4"), resources.GetString("ComboBoxTipo4.Items5"), resources.GetString("ComboBoxTipo4.Items6"), resources.GetString("ComboBoxTipo4.Items7"), resources.GetString("ComboBoxTipo4.Items8")})
        Me.ComboBoxTipo4.Name = "ComboBoxTipo4"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxTipo3_mV)
        Me.DratefenGroupBox25.Controls.Add(Me.LabelValoreRestituito3)
        Me.DratefenGroupBox25.Controls.Add(Me.NumericUpDownForzaturaVal3)
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxComportamentoGuasto3)
        Me.DratefenGroupBox25.Controls.Add(Me.Label48)
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxTipo3)
        Me.DratefenGroupBox25.Controls.Add(Me.Label54)
        Me.DratefenGroupBox25.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox25, "DratefenGroupBox25")
        Me.DratefenGroupBox25.Name = "DratefenGroupBox25"
        Me.DratefenGroupBox25.TabStop = False
        Me.ComboBoxTipo3_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo3_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo3_mV, "ComboBoxTipo3_mV")
        Me.ComboBoxTipo3_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo3_mV.FormattingEnabled = True
        Me.ComboBoxTipo3_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo3_mV.Items"), resources.GetString("ComboBoxTipo3_mV.Items1")})
        Me.ComboBoxTipo3_mV.Name = "ComboBoxTipo3_mV"
        resources.ApplyResources(Me.LabelValoreRestituito3, "LabelValoreRestituito3")
        Me.LabelValoreRestituito3.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito3.Name = "LabelValoreRestituito3"
        Me.NumericUpDownForzaturaVal3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal3, "NumericUpDownForzaturaVal3")
        Me.NumericUpDownForzaturaVal3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal3.Name = "NumericUpDownForzaturaVal3"
        Me.ComboBoxComportamentoGuasto3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto3, "ComboBoxComportamentoGuasto3")
        Me.ComboBoxComportamentoGuasto3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto3.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto3.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto3.Items"), resources.GetString("ComboBoxComportamentoGuasto3.Items1")})
        Me.ComboBoxComportamentoGuasto3.Name = "ComboBoxComportamentoGuasto3"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        Me.ComboBoxTipo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo3, "ComboBoxTipo3")
        Me.ComboBoxTipo3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo3.FormattingEnabled = True
        Me.ComboBoxTipo3.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo3.Items"), resources.GetString("ComboBoxTipo3.Items1"), resources.GetString("ComboBoxTipo3.Items2"), resources.GetString("ComboBoxTipo3.Items3"), resources.GetString("ComboBoxTipo3.Items4"), resources.GetString("ComboBoxTipo3.Items5"), resources.GetString("ComboBoxTipo3.Items6"), resources.GetString("ComboBoxTipo3.Items7"), resources.GetString("ComboBoxTipo3.Items8")})
        Me.ComboBoxTipo3.Name = "ComboBoxTipo3"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        Me.ComboBoxFiltraggio3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFiltraggio3_4, "ComboBoxFiltraggio3_4")
        Me.ComboBoxFiltraggio3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio3_4.FormattingEnabled = True
        Me.ComboBoxFiltraggio3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio3_4.Items"), resources.GetString("ComboBoxFiltraggio3_4.Items1"), resources.GetString("ComboBoxFiltraggio3_4.Items2"), resources.GetString("ComboBoxFiltraggio3_4.Items3"), resources.GetString("ComboBoxFiltraggio3_4.Items4"), resources.GetString("ComboBoxFiltraggio3_4.Items5"), resources.GetString("ComboBoxFiltraggio3_4.Items6"), resources.GetString("ComboBoxFiltraggio3_4.Items7")})
        Me.ComboBoxFiltraggio3_4.Name = "ComboBoxFiltraggio3_4"
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        Me.ComboBoxUnitaMisura3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxUnitaMisura3_4, "ComboBoxUnitaMisura3_4")
        Me.ComboBoxUnitaMisura3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura3_4.FormattingEnabled = True
        Me.ComboBoxUnitaMisura3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura3_4.Items"), resources.GetString("ComboBoxUnitaMisura3_4.Items1")})
        Me.ComboBoxUnitaMisura3_4.Name = "ComboBoxUnitaMisura3_4"
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo3_4, "ComboBoxCompensazioneGiuntoFreddo3_4")
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo3_4.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo3_4.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.Name = "ComboBoxCompensazioneGiuntoFreddo3_4"
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.ComboBoxFiltraggio5_6)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.ComboBoxUnitaMisura5_6)
        Me.TabPage4.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo5_6)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxTipo6_mV)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelValoreRestituito6)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownForzaturaVal6)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxComportamentoGuasto6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label9)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxTipo6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label15)
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        Me.ComboBoxTipo6_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo6_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo6_mV, "ComboBoxTipo6_mV")
        Me.ComboBoxTipo6_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo6_mV.FormattingEnabled = True
        Me.ComboBoxTipo6_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo6_mV.Items"), resources.GetString("ComboBoxTipo6_mV.Items1")})
        Me.ComboBoxTipo6_mV.Name = "ComboBoxTipo6_mV"
        resources.ApplyResources(Me.LabelValoreRestituito6, "LabelValoreRestituito6")
        Me.LabelValoreRestituito6.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito6.Name = "LabelValoreRestituito6"
        Me.NumericUpDownForzaturaVal6.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal6, "NumericUpDownForzaturaVal6")
        Me.NumericUpDownForzaturaVal6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal6.Name = "NumericUpDownForzaturaVal6"
        Me.ComboBoxComportamentoGuasto6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto6, "ComboBoxComportamentoGuasto6")
        Me.ComboBoxComportamentoGuasto6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto6.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto6.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto6.Items"), resources.GetString("ComboBoxComportamentoGuasto6.Items1")})
        Me.ComboBoxComportamentoGuasto6.Name = "ComboBoxComportamentoGuasto6"
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        Me.ComboBoxTipo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo6, "ComboBoxTipo6")
        Me.ComboBoxTipo6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo6.FormattingEnabled = True
        Me.ComboBoxTipo6.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo6.Items"), resources.GetString("ComboBoxTipo6.Items1"), resources.GetString("ComboBoxTipo6.Items2"), resources.GetString("ComboBoxTipo6.Items3"), resources.GetString("ComboBoxTipo6.Items4"), resources.GetString("ComboBoxTipo6.Items5"), resources.GetString("ComboBoxTipo6.Items6"), resources.GetString("ComboBoxTipo6.Items7"), resources.GetString("ComboBoxTipo6.Items8")})
        Me.ComboBoxTipo6.Name = "ComboBoxTipo6"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTipo5_mV)
        Me.DratefenGroupBox3.Controls.Add(Me.LabelValoreRestituito5)
        Me.DratefenGroupBox3.Controls.Add(Me.NumericUpDownForzaturaVal5)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxComportamentoGuasto5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label53)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTipo5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label55)
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        Me.ComboBoxTipo5_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo5_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo5_mV, "ComboBoxTipo5_mV")
        Me.ComboBoxTipo5_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo5_mV.FormattingEnabled = True
        Me.ComboBoxTipo5_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo5_mV.Items"), resources.GetString("ComboBoxTipo5_mV.Items1")})
        Me.ComboBoxTipo5_mV.Name = "ComboBoxTipo5_mV"
        resources.ApplyResources(Me.LabelValoreRestituito5, "LabelValoreRestituito5")
        Me.LabelValoreRestituito5.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito5.Name = "LabelValoreRestituito5"
        Me.NumericUpDownForzaturaVal5.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal5, "NumericUpDownForzaturaVal5")
        Me.NumericUpDownForzaturaVal5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal5.Name = "NumericUpDownForzaturaVal5"
        Me.ComboBoxComportamentoGuasto5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto5, "ComboBoxComportamentoGuasto5")
        Me.ComboBoxComportamentoGuasto5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto5.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto5.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto5.Items"), resources.GetString("ComboBoxComportamentoGuasto5.Items1")})
        Me.ComboBoxComportamentoGuasto5.Name = "ComboBoxComportamentoGuasto5"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        Me.ComboBoxTipo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo5, "ComboBoxTipo5")
        Me.ComboBoxTipo5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo5.FormattingEnabled = True
        Me.ComboBoxTipo5.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo5.Items"), resources.GetString("ComboBoxTipo5.Items1"), resources.GetString("ComboBoxTipo5.Items2"), resources.GetString("ComboBoxTipo5.Items3"), resources.GetString("ComboBoxTipo5.Items4"), resources.GetString("ComboBoxTipo5.Items5"), resources.GetString("ComboBoxTipo5.Items6"), resources.GetString("ComboBoxTipo5.Items7"), resources.GetString("ComboBoxTipo5.Items8")})
        Me.ComboBoxTipo5.Name = "ComboBoxTipo5"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        Me.ComboBoxFiltraggio5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFiltraggio5_6, "ComboBoxFiltraggio5_6")
        Me.ComboBoxFiltraggio5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio5_6.FormattingEnabled = True
        Me.ComboBoxFiltraggio5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio5_6.Items"), resources.GetString("ComboBoxFiltraggio5_6.Items1"), resources.GetString("ComboBoxFiltraggio5_6.Items2"), resources.GetString("ComboBoxFiltraggio5_6.Items3"), resources.GetString("ComboBoxFiltraggio5_6.Items4"), resources.GetString("ComboBoxFiltraggio5_6.Items5"), resources.GetString("ComboBoxFiltraggio5_6.Items6"), resources.GetString("ComboBoxFiltraggio5_6.Items7")})
        Me.ComboBoxFiltraggio5_6.Name = "ComboBoxFiltraggio5_6"
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        Me.ComboBoxUnitaMisura5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxUnitaMisura5_6, "ComboBoxUnitaMisura5_6")
        Me.ComboBoxUnitaMisura5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura5_6.FormattingEnabled = True
        Me.ComboBoxUnitaMisura5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura5_6.Items"), resources.GetString("ComboBoxUnitaMisura5_6.Items1")})
        Me.ComboBoxUnitaMisura5_6.Name = "ComboBoxUnitaMisura5_6"
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo5_6, "ComboBoxCompensazioneGiuntoFreddo5_6")
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo5_6.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo5_6.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.Name = "ComboBoxCompensazioneGiuntoFreddo5_6"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        Me.DratefenGroupBox1.Controls.Add(Me.LabelBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.LabelAddr)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr2)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        Me.LabelBaud.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaud.ForeColor = System.Drawing.Color.White
        Me.LabelBaud.Name = "LabelBaud"
        resources.ApplyResources(Me.LabelAddr, "LabelAddr")
        Me.LabelAddr.BackColor = System.Drawing.Color.Transparent
        Me.LabelAddr.ForeColor = System.Drawing.Color.White
        Me.LabelAddr.Name = "LabelAddr"
        Me.picSwitchAddr3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr3, "picSwitchAddr3")
        Me.picSwitchAddr3.Name = "picSwitchAddr3"
        Me.picSwitchAddr3.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr8, "labelSwitchAddr8")
        Me.labelSwitchAddr8.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr8.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr8.Name = "labelSwitchAddr8"
        Me.picSwitchAddr2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr2, "picSwitchAddr2")
        Me.picSwitchAddr2.Name = "picSwitchAddr2"
        Me.picSwitchAddr2.TabStop = False
        Me.picSwitchAddr9.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr9, "picSwitchAddr9")
        Me.picSwitchAddr9.Name = "picSwitchAddr9"
        Me.picSwitchAddr9.TabStop = False
        Me.picSwitchAddr1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr1, "picSwitchAddr1")
        Me.picSwitchAddr1.Name = "picSwitchAddr1"
        Me.picSwitchAddr1.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr7, "labelSwitchAddr7")
        Me.labelSwitchAddr7.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr7.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr7.Name = "labelSwitchAddr7"
        Me.picSwitchAddr10.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr10, "picSwitchAddr10")
        Me.picSwitchAddr10.Name = "picSwitchAddr10"
        Me.picSwitchAddr10.TabStop = False
        Me.picSwitchAddr4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr4, "picSwitchAddr4")
        Me.picSwitchAddr4.Name = "picSwitchAddr4"
        Me.picSwitchAddr4.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr6, "labelSwitchAddr6")
        Me.labelSwitchAddr6.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr6.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr6.Name = "labelSwitchAddr6"
        Me.picSwitchAddr5.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr5, "picSwitchAddr5")
        Me.picSwitchAddr5.Name = "picSwitchAddr5"
        Me.picSwitchAddr5.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr9, "labelSwitchAddr9")
        Me.labelSwitchAddr9.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr9.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr9.Name = "labelSwitchAddr9"
        Me.picSwitchAddr6.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr6, "picSwitchAddr6")
        Me.picSwitchAddr6.Name = "picSwitchAddr6"
        Me.picSwitchAddr6.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr5, "labelSwitchAddr5")
        Me.labelSwitchAddr5.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr5.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr5.Name = "labelSwitchAddr5"
        Me.picSwitchAddr7.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr7, "picSwitchAddr7")
        Me.picSwitchAddr7.Name = "picSwitchAddr7"
        Me.picSwitchAddr7.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr10, "labelSwitchAddr10")
        Me.labelSwitchAddr10.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr10.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr10.Name = "labelSwitchAddr10"
        Me.picSwitchAddr8.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchAddr8, "picSwitchAddr8")
        Me.picSwitchAddr8.Name = "picSwitchAddr8"
        Me.picSwitchAddr8.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.gboxTestConf8)
        Me.TabPage33.Controls.Add(Me.gboxTestConf7)
        Me.TabPage33.Controls.Add(Me.gboxTestConf6)
        Me.TabPage33.Controls.Add(Me.gboxTestConf5)
        Me.TabPage33.Controls.Add(Me.gboxTestConf4)
        Me.TabPage33.Controls.Add(Me.gboxTestConf3)
        Me.TabPage33.Controls.Add(Me.gboxTestConf2)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.gboxTestConf1)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        Me.gboxTestConf8.Controls.Add(Me.PictureBoxGuastoCanale8)
        Me.gboxTestConf8.Controls.Add(Me.Label74)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxGiuntofreddo8)
        Me.gboxTestConf8.Controls.Add(Me.Label75)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxMisuraFloat8)
        Me.gboxTestConf8.Controls.Add(Me.Label77)
        Me.gboxTestConf8.Controls.Add(Me.PictureBoxGuastoSensore8)
        Me.gboxTestConf8.Controls.Add(Me.Label78)
        Me.gboxTestConf8.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf8, "gboxTestConf8")
        Me.gboxTestConf8.Name = "gboxTestConf8"
        Me.gboxTestConf8.TabStop = False
        Me.PictureBoxGuastoCanale8.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale8, "PictureBoxGuastoCanale8")
        Me.PictureBoxGuastoCanale8.Name = "PictureBoxGuastoCanale8"
        Me.PictureBoxGuastoCanale8.TabStop = False
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        resources.ApplyResources(Me.TextBoxGiuntofreddo8, "TextBoxGiuntofreddo8")
        Me.TextBoxGiuntofreddo8.Name = "TextBoxGiuntofreddo8"
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        resources.ApplyResources(Me.TextBoxMisuraFloat8, "TextBoxMisuraFloat8")
        Me.TextBoxMisuraFloat8.Name = "TextBoxMisuraFloat8"
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        Me.PictureBoxGuastoSensore8.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore8, "PictureBoxGuastoSensore8")
        Me.PictureBoxGuastoSensore8.Name = "PictureBoxGuastoSensore8"
        Me.PictureBoxGuastoSensore8.TabStop = False
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        Me.gboxTestConf7.Controls.Add(Me.PictureBoxGuastoCanale7)
        Me.gboxTestConf7.Controls.Add(Me.Label80)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxGiuntofreddo7)
        Me.gboxTestConf7.Controls.Add(Me.Label82)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxMisuraFloat7)
        Me.gboxTestConf7.Controls.Add(Me.Label83)
        Me.gboxTestConf7.Controls.Add(Me.PictureBoxGuastoSensore7)
        Me.gboxTestConf7.Controls.Add(Me.Label90)
        Me.gboxTestConf7.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf7, "gboxTestConf7")
        Me.gboxTestConf7.Name = "gboxTestConf7"
        Me.gboxTestConf7.TabStop = False
        Me.PictureBoxGuastoCanale7.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale7, "PictureBoxGuastoCanale7")
        Me.PictureBoxGuastoCanale7.Name = "PictureBoxGuastoCanale7"
        Me.PictureBoxGuastoCanale7.TabStop = False
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        resources.ApplyResources(Me.TextBoxGiuntofreddo7, "TextBoxGiuntofreddo7")
        Me.TextBoxGiuntofreddo7.Name = "TextBoxGiuntofreddo7"
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        resources.ApplyResources(Me.TextBoxMisuraFloat7, "TextBoxMisuraFloat7")
        Me.TextBoxMisuraFloat7.Name = "TextBoxMisuraFloat7"
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        Me.PictureBoxGuastoSensore7.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore7, "PictureBoxGuastoSensore7")
        Me.PictureBoxGuastoSensore7.Name = "PictureBoxGuastoSensore7"
        Me.PictureBoxGuastoSensore7.TabStop = False
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        Me.gboxTestConf6.Controls.Add(Me.PictureBoxGuastoCanale6)
        Me.gboxTestConf6.Controls.Add(Me.Label91)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxGiuntofreddo6)
        Me.gboxTestConf6.Controls.Add(Me.Label93)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxMisuraFloat6)
        Me.gboxTestConf6.Controls.Add(Me.Label97)
        Me.gboxTestConf6.Controls.Add(Me.PictureBoxGuastoSensore6)
        Me.gboxTestConf6.Controls.Add(Me.Label98)
        Me.gboxTestConf6.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf6, "gboxTestConf6")
        Me.gboxTestConf6.Name = "gboxTestConf6"
        Me.gboxTestConf6.TabStop = False
        Me.PictureBoxGuastoCanale6.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale6, "PictureBoxGuastoCanale6")
        Me.PictureBoxGuastoCanale6.Name = "PictureBoxGuastoCanale6"
        Me.PictureBoxGuastoCanale6.TabStop = False
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
    End Sub
End Class
