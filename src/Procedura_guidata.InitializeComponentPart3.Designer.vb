Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        resources.ApplyResources(Me.TextBoxGiuntofreddo6, "TextBoxGiuntofreddo6")
        Me.TextBoxGiuntofreddo6.Name = "TextBoxGiuntofreddo6"
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        resources.ApplyResources(Me.TextBoxMisuraFloat6, "TextBoxMisuraFloat6")
        Me.TextBoxMisuraFloat6.Name = "TextBoxMisuraFloat6"
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        Me.PictureBoxGuastoSensore6.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore6, "PictureBoxGuastoSensore6")
        Me.PictureBoxGuastoSensore6.Name = "PictureBoxGuastoSensore6"
        Me.PictureBoxGuastoSensore6.TabStop = False
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        Me.gboxTestConf5.Controls.Add(Me.PictureBoxGuastoCanale5)
        Me.gboxTestConf5.Controls.Add(Me.Label108)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxGiuntofreddo5)
        Me.gboxTestConf5.Controls.Add(Me.Label117)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxMisuraFloat5)
        Me.gboxTestConf5.Controls.Add(Me.Label118)
        Me.gboxTestConf5.Controls.Add(Me.PictureBoxGuastoSensore5)
        Me.gboxTestConf5.Controls.Add(Me.Label120)
        Me.gboxTestConf5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf5, "gboxTestConf5")
        Me.gboxTestConf5.Name = "gboxTestConf5"
        Me.gboxTestConf5.TabStop = False
        Me.PictureBoxGuastoCanale5.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale5, "PictureBoxGuastoCanale5")
        Me.PictureBoxGuastoCanale5.Name = "PictureBoxGuastoCanale5"
        Me.PictureBoxGuastoCanale5.TabStop = False
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        resources.ApplyResources(Me.TextBoxGiuntofreddo5, "TextBoxGiuntofreddo5")
        Me.TextBoxGiuntofreddo5.Name = "TextBoxGiuntofreddo5"
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        resources.ApplyResources(Me.TextBoxMisuraFloat5, "TextBoxMisuraFloat5")
        Me.TextBoxMisuraFloat5.Name = "TextBoxMisuraFloat5"
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Name = "Label118"
        Me.PictureBoxGuastoSensore5.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore5, "PictureBoxGuastoSensore5")
        Me.PictureBoxGuastoSensore5.Name = "PictureBoxGuastoSensore5"
        Me.PictureBoxGuastoSensore5.TabStop = False
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        Me.gboxTestConf4.Controls.Add(Me.PictureBoxGuastoCanale4)
        Me.gboxTestConf4.Controls.Add(Me.Label47)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxGiuntofreddo4)
        Me.gboxTestConf4.Controls.Add(Me.Label61)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxMisuraFloat4)
        Me.gboxTestConf4.Controls.Add(Me.Label62)
        Me.gboxTestConf4.Controls.Add(Me.PictureBoxGuastoSensore4)
        Me.gboxTestConf4.Controls.Add(Me.Label63)
        Me.gboxTestConf4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf4, "gboxTestConf4")
        Me.gboxTestConf4.Name = "gboxTestConf4"
        Me.gboxTestConf4.TabStop = False
        Me.PictureBoxGuastoCanale4.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale4, "PictureBoxGuastoCanale4")
        Me.PictureBoxGuastoCanale4.Name = "PictureBoxGuastoCanale4"
        Me.PictureBoxGuastoCanale4.TabStop = False
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        resources.ApplyResources(Me.TextBoxGiuntofreddo4, "TextBoxGiuntofreddo4")
        Me.TextBoxGiuntofreddo4.Name = "TextBoxGiuntofreddo4"
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        resources.ApplyResources(Me.TextBoxMisuraFloat4, "TextBoxMisuraFloat4")
        Me.TextBoxMisuraFloat4.Name = "TextBoxMisuraFloat4"
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        Me.PictureBoxGuastoSensore4.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore4, "PictureBoxGuastoSensore4")
        Me.PictureBoxGuastoSensore4.Name = "PictureBoxGuastoSensore4"
        Me.PictureBoxGuastoSensore4.TabStop = False
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        Me.gboxTestConf3.Controls.Add(Me.PictureBoxGuastoCanale3)
        Me.gboxTestConf3.Controls.Add(Me.Label68)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxGiuntofreddo3)
        Me.gboxTestConf3.Controls.Add(Me.Label69)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxMisuraFloat3)
        Me.gboxTestConf3.Controls.Add(Me.Label70)
        Me.gboxTestConf3.Controls.Add(Me.PictureBoxGuastoSensore3)
        Me.gboxTestConf3.Controls.Add(Me.Label72)
        Me.gboxTestConf3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf3, "gboxTestConf3")
        Me.gboxTestConf3.Name = "gboxTestConf3"
        Me.gboxTestConf3.TabStop = False
        Me.PictureBoxGuastoCanale3.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale3, "PictureBoxGuastoCanale3")
        Me.PictureBoxGuastoCanale3.Name = "PictureBoxGuastoCanale3"
        Me.PictureBoxGuastoCanale3.TabStop = False
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        resources.ApplyResources(Me.TextBoxGiuntofreddo3, "TextBoxGiuntofreddo3")
        Me.TextBoxGiuntofreddo3.Name = "TextBoxGiuntofreddo3"
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        resources.ApplyResources(Me.TextBoxMisuraFloat3, "TextBoxMisuraFloat3")
        Me.TextBoxMisuraFloat3.Name = "TextBoxMisuraFloat3"
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        Me.PictureBoxGuastoSensore3.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore3, "PictureBoxGuastoSensore3")
        Me.PictureBoxGuastoSensore3.Name = "PictureBoxGuastoSensore3"
        Me.PictureBoxGuastoSensore3.TabStop = False
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        Me.gboxTestConf2.Controls.Add(Me.PictureBoxGuastoCanale2)
        Me.gboxTestConf2.Controls.Add(Me.Label3)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxGiuntofreddo2)
        Me.gboxTestConf2.Controls.Add(Me.Label4)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxMisuraFloat2)
        Me.gboxTestConf2.Controls.Add(Me.Label11)
        Me.gboxTestConf2.Controls.Add(Me.PictureBoxGuastoSensore2)
        Me.gboxTestConf2.Controls.Add(Me.Label16)
        Me.gboxTestConf2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf2, "gboxTestConf2")
        Me.gboxTestConf2.Name = "gboxTestConf2"
        Me.gboxTestConf2.TabStop = False
        Me.PictureBoxGuastoCanale2.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale2, "PictureBoxGuastoCanale2")
        Me.PictureBoxGuastoCanale2.Name = "PictureBoxGuastoCanale2"
        Me.PictureBoxGuastoCanale2.TabStop = False
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        resources.ApplyResources(Me.TextBoxGiuntofreddo2, "TextBoxGiuntofreddo2")
        Me.TextBoxGiuntofreddo2.Name = "TextBoxGiuntofreddo2"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        resources.ApplyResources(Me.TextBoxMisuraFloat2, "TextBoxMisuraFloat2")
        Me.TextBoxMisuraFloat2.Name = "TextBoxMisuraFloat2"
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        Me.PictureBoxGuastoSensore2.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore2, "PictureBoxGuastoSensore2")
        Me.PictureBoxGuastoSensore2.Name = "PictureBoxGuastoSensore2"
        Me.PictureBoxGuastoSensore2.TabStop = False
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        Me.pBarReading.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 35
        Me.gboxTestConf1.Controls.Add(Me.PictureBoxGuastoCanale1)
        Me.gboxTestConf1.Controls.Add(Me.Label87)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxGiuntofreddo1)
        Me.gboxTestConf1.Controls.Add(Me.Label2)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxMisuraFloat1)
        Me.gboxTestConf1.Controls.Add(Me.Label81)
        Me.gboxTestConf1.Controls.Add(Me.PictureBoxGuastoSensore1)
        Me.gboxTestConf1.Controls.Add(Me.Label166)
        Me.gboxTestConf1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gboxTestConf1, "gboxTestConf1")
        Me.gboxTestConf1.Name = "gboxTestConf1"
        Me.gboxTestConf1.TabStop = False
        Me.PictureBoxGuastoCanale1.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoCanale1, "PictureBoxGuastoCanale1")
        Me.PictureBoxGuastoCanale1.Name = "PictureBoxGuastoCanale1"
        Me.PictureBoxGuastoCanale1.TabStop = False
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        resources.ApplyResources(Me.TextBoxGiuntofreddo1, "TextBoxGiuntofreddo1")
        Me.TextBoxGiuntofreddo1.Name = "TextBoxGiuntofreddo1"
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        resources.ApplyResources(Me.TextBoxMisuraFloat1, "TextBoxMisuraFloat1")
        Me.TextBoxMisuraFloat1.Name = "TextBoxMisuraFloat1"
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        Me.PictureBoxGuastoSensore1.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxGuastoSensore1, "PictureBoxGuastoSensore1")
        Me.PictureBoxGuastoSensore1.Name = "PictureBoxGuastoSensore1"
        Me.PictureBoxGuastoSensore1.TabStop = False
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage7.Controls.Add(Me.GroupBox43)
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.GroupBox43.Controls.Add(Me.Label148)
        Me.GroupBox43.Controls.Add(Me.cmbMBon)
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        Me.cmbMBon.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbMBon, "cmbMBon")
        Me.cmbMBon.ForeColor = System.Drawing.Color.Black
        Me.cmbMBon.FormattingEnabled = True
        Me.cmbMBon.Items.AddRange(New Object() {resources.GetString("cmbMBon.Items"), resources.GetString("cmbMBon.Items1")})
        Me.cmbMBon.Name = "cmbMBon"
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusDelayResponse)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        Me.NumericUpDownModbusDelayResponse.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownModbusDelayResponse, "NumericUpDownModbusDelayResponse")
        Me.NumericUpDownModbusDelayResponse.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusDelayResponse.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownModbusDelayResponse.Name = "NumericUpDownModbusDelayResponse"
        Me.NumericUpDownModbusDelayResponse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox6)
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox7)
        Me.TabPage5.Controls.Add(Me.Label67)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Controls.Add(Me.ComboBoxFiltraggio7_8)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.ComboBoxUnitaMisura7_8)
        Me.TabPage5.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo7_8)
        Me.TabPage5.Controls.Add(Me.Label88)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxTipo8_mV)
        Me.DratefenGroupBox6.Controls.Add(Me.LabelValoreRestituito8)
        Me.DratefenGroupBox6.Controls.Add(Me.NumericUpDownForzaturaVal8)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxComportamentoGuasto8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label43)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxTipo8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label60)
        Me.DratefenGroupBox6.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox6, "DratefenGroupBox6")
        Me.DratefenGroupBox6.Name = "DratefenGroupBox6"
        Me.DratefenGroupBox6.TabStop = False
        Me.ComboBoxTipo8_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo8_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo8_mV, "ComboBoxTipo8_mV")
        Me.ComboBoxTipo8_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo8_mV.FormattingEnabled = True
        Me.ComboBoxTipo8_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo8_mV.Items"), resources.GetString("ComboBoxTipo8_mV.Items1")})
        Me.ComboBoxTipo8_mV.Name = "ComboBoxTipo8_mV"
        resources.ApplyResources(Me.LabelValoreRestituito8, "LabelValoreRestituito8")
        Me.LabelValoreRestituito8.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito8.Name = "LabelValoreRestituito8"
        Me.NumericUpDownForzaturaVal8.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal8, "NumericUpDownForzaturaVal8")
        Me.NumericUpDownForzaturaVal8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal8.Name = "NumericUpDownForzaturaVal8"
        Me.ComboBoxComportamentoGuasto8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto8, "ComboBoxComportamentoGuasto8")
        Me.ComboBoxComportamentoGuasto8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto8.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto8.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto8.Items"), resources.GetString("ComboBoxComportamentoGuasto8.Items1")})
        Me.ComboBoxComportamentoGuasto8.Name = "ComboBoxComportamentoGuasto8"
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        Me.ComboBoxTipo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo8, "ComboBoxTipo8")
        Me.ComboBoxTipo8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo8.FormattingEnabled = True
        Me.ComboBoxTipo8.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo8.Items"), resources.GetString("ComboBoxTipo8.Items1"), resources.GetString("ComboBoxTipo8.Items2"), resources.GetString("ComboBoxTipo8.Items3"), resources.GetString("ComboBoxTipo8.Items4"), resources.GetString("ComboBoxTipo8.Items5"), resources.GetString("ComboBoxTipo8.Items6"), resources.GetString("ComboBoxTipo8.Items7"), resources.GetString("ComboBoxTipo8.Items8")})
        Me.ComboBoxTipo8.Name = "ComboBoxTipo8"
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxTipo7_mV)
        Me.DratefenGroupBox7.Controls.Add(Me.LabelValoreRestituito7)
        Me.DratefenGroupBox7.Controls.Add(Me.NumericUpDownForzaturaVal7)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxComportamentoGuasto7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label65)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxTipo7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label66)
        Me.DratefenGroupBox7.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox7, "DratefenGroupBox7")
        Me.DratefenGroupBox7.Name = "DratefenGroupBox7"
        Me.DratefenGroupBox7.TabStop = False
        Me.ComboBoxTipo7_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo7_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo7_mV, "ComboBoxTipo7_mV")
        Me.ComboBoxTipo7_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo7_mV.FormattingEnabled = True
        Me.ComboBoxTipo7_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo7_mV.Items"), resources.GetString("ComboBoxTipo7_mV.Items1")})
        Me.ComboBoxTipo7_mV.Name = "ComboBoxTipo7_mV"
        resources.ApplyResources(Me.LabelValoreRestituito7, "LabelValoreRestituito7")
        Me.LabelValoreRestituito7.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito7.Name = "LabelValoreRestituito7"
        Me.NumericUpDownForzaturaVal7.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownForzaturaVal7, "NumericUpDownForzaturaVal7")
        Me.NumericUpDownForzaturaVal7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal7.Name = "NumericUpDownForzaturaVal7"
        Me.ComboBoxComportamentoGuasto7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto7, "ComboBoxComportamentoGuasto7")
        Me.ComboBoxComportamentoGuasto7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto7.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto7.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto7.Items"), resources.GetString("ComboBoxComportamentoGuasto7.Items1")})
        Me.ComboBoxComportamentoGuasto7.Name = "ComboBoxComportamentoGuasto7"
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        Me.ComboBoxTipo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipo7, "ComboBoxTipo7")
        Me.ComboBoxTipo7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo7.FormattingEnabled = True
        Me.ComboBoxTipo7.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo7.Items"), resources.GetString("ComboBoxTipo7.Items1"), resources.GetString("ComboBoxTipo7.Items2"), resources.GetString("ComboBoxTipo7.Items3"), resources.GetString("ComboBoxTipo7.Items4"), resources.GetString("ComboBoxTipo7.Items5"), resources.GetString("ComboBoxTipo7.Items6"), resources.GetString("ComboBoxTipo7.Items7"), resources.GetString("ComboBoxTipo7.Items8")})
        Me.ComboBoxTipo7.Name = "ComboBoxTipo7"
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        Me.ComboBoxFiltraggio7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFiltraggio7_8, "ComboBoxFiltraggio7_8")
        Me.ComboBoxFiltraggio7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio7_8.FormattingEnabled = True
        Me.ComboBoxFiltraggio7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio7_8.Items"), resources.GetString("ComboBoxFiltraggio7_8.Items1"), resources.GetString("ComboBoxFiltraggio7_8.Items2"), resources.GetString("ComboBoxFiltraggio7_8.Items3"), resources.GetString("ComboBoxFiltraggio7_8.Items4"), resources.GetString("ComboBoxFiltraggio7_8.Items5"), resources.GetString("ComboBoxFiltraggio7_8.Items6"), resources.GetString("ComboBoxFiltraggio7_8.Items7")})
        Me.ComboBoxFiltraggio7_8.Name = "ComboBoxFiltraggio7_8"
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        Me.ComboBoxUnitaMisura7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxUnitaMisura7_8, "ComboBoxUnitaMisura7_8")
        Me.ComboBoxUnitaMisura7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura7_8.FormattingEnabled = True
        Me.ComboBoxUnitaMisura7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura7_8.Items"), resources.GetString("ComboBoxUnitaMisura7_8.Items1")})
        Me.ComboBoxUnitaMisura7_8.Name = "ComboBoxUnitaMisura7_8"
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo7_8, "ComboBoxCompensazioneGiuntoFreddo7_8")
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo7_8.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo7_8.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.Name = "ComboBoxCompensazioneGiuntoFreddo7_8"
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.DratefenGroupBox8)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxReiezioneFreqRete)
        Me.DratefenGroupBox8.Controls.Add(Me.Label131)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxTipoFloatingPoint)
        Me.DratefenGroupBox8.Controls.Add(Me.Label71)
        Me.DratefenGroupBox8.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox8, "DratefenGroupBox8")
        Me.DratefenGroupBox8.Name = "DratefenGroupBox8"
        Me.DratefenGroupBox8.TabStop = False
        Me.ComboBoxReiezioneFreqRete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxReiezioneFreqRete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxReiezioneFreqRete, "ComboBoxReiezioneFreqRete")
        Me.ComboBoxReiezioneFreqRete.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxReiezioneFreqRete.FormattingEnabled = True
        Me.ComboBoxReiezioneFreqRete.Items.AddRange(New Object() {resources.GetString("ComboBoxReiezioneFreqRete.Items"), resources.GetString("ComboBoxReiezioneFreqRete.Items1")})
        Me.ComboBoxReiezioneFreqRete.Name = "ComboBoxReiezioneFreqRete"
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Name = "Label131"
        Me.ComboBoxTipoFloatingPoint.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoFloatingPoint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoFloatingPoint, "ComboBoxTipoFloatingPoint")
        Me.ComboBoxTipoFloatingPoint.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoFloatingPoint.FormattingEnabled = True
        Me.ComboBoxTipoFloatingPoint.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoFloatingPoint.Items"), resources.GetString("ComboBoxTipoFloatingPoint.Items1")})
        Me.ComboBoxTipoFloatingPoint.Name = "ComboBoxTipoFloatingPoint"
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        Me.TabPage8.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.TabPage9.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.TabPage10.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox4.Controls.Add(Me.Label132)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox18)
        Me.DratefenGroupBox4.Controls.Add(Me.Label134)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox19)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox20)
        Me.DratefenGroupBox4.Controls.Add(Me.Label135)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox21)
        Me.DratefenGroupBox4.Controls.Add(Me.Label140)
        Me.DratefenGroupBox4.Controls.Add(Me.Label141)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox23)
        Me.DratefenGroupBox4.Controls.Add(Me.Label142)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox24)
        Me.DratefenGroupBox4.Controls.Add(Me.Label143)
        Me.DratefenGroupBox4.Controls.Add(Me.Label144)
        Me.DratefenGroupBox4.Controls.Add(Me.Label145)
        Me.DratefenGroupBox4.Controls.Add(Me.Label146)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox22)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Name = "Label135"
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Name = "Label140"
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Name = "Label142"
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Name = "Label143"
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Name = "Label145"
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TabPage11.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.TabPage12.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.TabPage24.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        Me.TabPage25.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
        Me.TabPage32.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.UseVisualStyleBackColor = True
        Me.TabPage34.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.UseVisualStyleBackColor = True
        Me.TabPage36.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        Me.TabPage37.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.UseVisualStyleBackColor = True
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox15.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13")})
        Me.ComboBox16.Name = "ComboBox16"
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        Me.GroupBox17.Controls.Add(Me.RichTextBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        Me.GroupBox18.Controls.Add(Me.RichTextBox39)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox18.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
    End Sub

End Class
