Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        FlowLayoutPanel14.Controls.Add(PictureBox513)
        FlowLayoutPanel14.Controls.Add(PictureBox514)
        FlowLayoutPanel14.Controls.Add(PictureBox515)
        FlowLayoutPanel14.Controls.Add(PictureBox516)
        FlowLayoutPanel14.Controls.Add(PictureBox517)
        FlowLayoutPanel14.Controls.Add(PictureBox518)
        FlowLayoutPanel14.Controls.Add(PictureBox519)
        FlowLayoutPanel14.Controls.Add(PictureBox520)
        FlowLayoutPanel14.Controls.Add(PictureBox521)
        FlowLayoutPanel14.Controls.Add(PictureBox522)
        FlowLayoutPanel14.Controls.Add(PictureBox523)
        FlowLayoutPanel14.Controls.Add(PictureBox524)
        FlowLayoutPanel14.Controls.Add(PictureBox525)
        FlowLayoutPanel14.Controls.Add(PictureBox526)
        FlowLayoutPanel14.Controls.Add(PictureBox527)
        FlowLayoutPanel14.Controls.Add(PictureBox528)
        FlowLayoutPanel14.Controls.Add(PictureBox529)
        FlowLayoutPanel14.Controls.Add(PictureBox530)
        FlowLayoutPanel14.Controls.Add(PictureBox531)
        FlowLayoutPanel14.Controls.Add(PictureBox532)
        FlowLayoutPanel14.Controls.Add(PictureBox533)
        FlowLayoutPanel14.Controls.Add(PictureBox534)
        FlowLayoutPanel14.Controls.Add(PictureBox535)
        FlowLayoutPanel14.Controls.Add(PictureBox536)
        FlowLayoutPanel14.Controls.Add(PictureBox537)
        FlowLayoutPanel14.Controls.Add(PictureBox538)
        FlowLayoutPanel14.Controls.Add(PictureBox539)
        FlowLayoutPanel14.Controls.Add(PictureBox540)
        FlowLayoutPanel14.Controls.Add(PictureBox541)
        FlowLayoutPanel14.Controls.Add(PictureBox542)
        FlowLayoutPanel14.Controls.Add(PictureBox543)
        FlowLayoutPanel14.Controls.Add(PictureBox544)
        FlowLayoutPanel14.Controls.Add(PictureBox545)
        FlowLayoutPanel14.Controls.Add(PictureBox546)
        FlowLayoutPanel14.Name = "FlowLayoutPanel14"
        PictureBox512.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox512, "PictureBox512")
        PictureBox512.Name = "PictureBox512"
        PictureBox512.TabStop = False
        PictureBox513.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox513, "PictureBox513")
        PictureBox513.Name = "PictureBox513"
        PictureBox513.TabStop = False
        PictureBox514.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox514, "PictureBox514")
        PictureBox514.Name = "PictureBox514"
        PictureBox514.TabStop = False
        PictureBox515.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox515, "PictureBox515")
        PictureBox515.Name = "PictureBox515"
        PictureBox515.TabStop = False
        PictureBox516.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox516, "PictureBox516")
        PictureBox516.Name = "PictureBox516"
        PictureBox516.TabStop = False
        PictureBox517.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox517, "PictureBox517")
        PictureBox517.Name = "PictureBox517"
        PictureBox517.TabStop = False
        PictureBox518.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox518, "PictureBox518")
        PictureBox518.Name = "PictureBox518"
        PictureBox518.TabStop = False
        PictureBox519.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox519, "PictureBox519")
        PictureBox519.Name = "PictureBox519"
        PictureBox519.TabStop = False
        PictureBox520.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox520, "PictureBox520")
        PictureBox520.Name = "PictureBox520"
        PictureBox520.TabStop = False
        PictureBox521.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox521, "PictureBox521")
        PictureBox521.Name = "PictureBox521"
        PictureBox521.TabStop = False
        PictureBox522.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox522, "PictureBox522")
        PictureBox522.Name = "PictureBox522"
        PictureBox522.TabStop = False
        PictureBox523.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox523, "PictureBox523")
        PictureBox523.Name = "PictureBox523"
        PictureBox523.TabStop = False
        PictureBox524.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox524, "PictureBox524")
        PictureBox524.Name = "PictureBox524"
        PictureBox524.TabStop = False
        PictureBox525.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox525, "PictureBox525")
        PictureBox525.Name = "PictureBox525"
        PictureBox525.TabStop = False
        PictureBox526.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox526, "PictureBox526")
        PictureBox526.Name = "PictureBox526"
        PictureBox526.TabStop = False
        PictureBox527.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox527, "PictureBox527")
        PictureBox527.Name = "PictureBox527"
        PictureBox527.TabStop = False
        PictureBox528.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox528, "PictureBox528")
        PictureBox528.Name = "PictureBox528"
        PictureBox528.TabStop = False
        PictureBox529.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox529, "PictureBox529")
        PictureBox529.Name = "PictureBox529"
        PictureBox529.TabStop = False
        PictureBox530.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox530, "PictureBox530")
        PictureBox530.Name = "PictureBox530"
        PictureBox530.TabStop = False
        PictureBox531.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox531, "PictureBox531")
        PictureBox531.Name = "PictureBox531"
        PictureBox531.TabStop = False
        PictureBox532.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox532, "PictureBox532")
        PictureBox532.Name = "PictureBox532"
        PictureBox532.TabStop = False
        PictureBox533.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox533, "PictureBox533")
        PictureBox533.Name = "PictureBox533"
        PictureBox533.TabStop = False
        PictureBox534.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox534, "PictureBox534")
        PictureBox534.Name = "PictureBox534"
        PictureBox534.TabStop = False
        PictureBox535.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox535, "PictureBox535")
        PictureBox535.Name = "PictureBox535"
        PictureBox535.TabStop = False
        PictureBox536.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox536, "PictureBox536")
        PictureBox536.Name = "PictureBox536"
        PictureBox536.TabStop = False
        PictureBox537.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox537, "PictureBox537")
        PictureBox537.Name = "PictureBox537"
        PictureBox537.TabStop = False
        PictureBox538.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox538, "PictureBox538")
        PictureBox538.Name = "PictureBox538"
        PictureBox538.TabStop = False
        PictureBox539.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox539, "PictureBox539")
        PictureBox539.Name = "PictureBox539"
        PictureBox539.TabStop = False
        PictureBox540.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox540, "PictureBox540")
        PictureBox540.Name = "PictureBox540"
        PictureBox540.TabStop = False
        PictureBox541.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox541, "PictureBox541")
        PictureBox541.Name = "PictureBox541"
        PictureBox541.TabStop = False
        PictureBox542.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox542, "PictureBox542")
        PictureBox542.Name = "PictureBox542"
        PictureBox542.TabStop = False
        PictureBox543.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox543, "PictureBox543")
        PictureBox543.Name = "PictureBox543"
        PictureBox543.TabStop = False
        PictureBox544.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox544, "PictureBox544")
        PictureBox544.Name = "PictureBox544"
        PictureBox544.TabStop = False
        PictureBox545.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox545, "PictureBox545")
        PictureBox545.Name = "PictureBox545"
        PictureBox545.TabStop = False
        PictureBox546.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox546, "PictureBox546")
        PictureBox546.Name = "PictureBox546"
        PictureBox546.TabStop = False
        resources.ApplyResources(Button8, "Button8")
        Button8.Name = "Button8"
        Button8.UseVisualStyleBackColor = True
        resources.ApplyResources(ProgressBar1, "ProgressBar1")
        ProgressBar1.Name = "ProgressBar1"
        GennaioListbox1.FormattingEnabled = True
        resources.ApplyResources(GennaioListbox1, "GennaioListbox1")
        GennaioListbox1.Name = "GennaioListbox1"
        FebbraioListBox1.FormattingEnabled = True
        resources.ApplyResources(FebbraioListBox1, "FebbraioListBox1")
        FebbraioListBox1.Name = "FebbraioListBox1"
        MarzoListBox1.FormattingEnabled = True
        resources.ApplyResources(MarzoListBox1, "MarzoListBox1")
        MarzoListBox1.Name = "MarzoListBox1"
        AprileListBox1.FormattingEnabled = True
        resources.ApplyResources(AprileListBox1, "AprileListBox1")
        AprileListBox1.Name = "AprileListBox1"
        MaggioListBox1.FormattingEnabled = True
        resources.ApplyResources(MaggioListBox1, "MaggioListBox1")
        MaggioListBox1.Name = "MaggioListBox1"
        GiugnoListBox1.FormattingEnabled = True
        resources.ApplyResources(GiugnoListBox1, "GiugnoListBox1")
        GiugnoListBox1.Name = "GiugnoListBox1"
        LuglioListBox1.FormattingEnabled = True
        resources.ApplyResources(LuglioListBox1, "LuglioListBox1")
        LuglioListBox1.Name = "LuglioListBox1"
        AgostoListBox1.FormattingEnabled = True
        resources.ApplyResources(AgostoListBox1, "AgostoListBox1")
        AgostoListBox1.Name = "AgostoListBox1"
        SettembreListBox1.FormattingEnabled = True
        resources.ApplyResources(SettembreListBox1, "SettembreListBox1")
        SettembreListBox1.Name = "SettembreListBox1"
        OttobreListBox1.FormattingEnabled = True
        resources.ApplyResources(OttobreListBox1, "OttobreListBox1")
        OttobreListBox1.Name = "OttobreListBox1"
        NovembreListBox1.FormattingEnabled = True
        resources.ApplyResources(NovembreListBox1, "NovembreListBox1")
        NovembreListBox1.Name = "NovembreListBox1"
        DicembreListBox1.FormattingEnabled = True
        resources.ApplyResources(DicembreListBox1, "DicembreListBox1")
        DicembreListBox1.Name = "DicembreListBox1"
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        resources.ApplyResources(TextBox2, "TextBox2")
        TextBox2.Name = "TextBox2"
        PictureBox553.BackColor = Color.LemonChiffon
        resources.ApplyResources(PictureBox553, "PictureBox553")
        PictureBox553.Name = "PictureBox553"
        PictureBox553.TabStop = False
        TextBox3.BackColor = SystemColors.Info
        resources.ApplyResources(TextBox3, "TextBox3")
        TextBox3.Name = "TextBox3"
        TextBox3.ReadOnly = True
        TextBox3.TabStop = False
        resources.ApplyResources(Button9, "Button9")
        Button9.Name = "Button9"
        Button9.UseVisualStyleBackColor = True
        resources.ApplyResources(OpenFileDialog2, "OpenFileDialog2")
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        TextBox4.BackColor = SystemColors.Info
        resources.ApplyResources(TextBox4, "TextBox4")
        TextBox4.Name = "TextBox4"
        TextBox4.ReadOnly = True
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        TextBox5.BackColor = SystemColors.Info
        resources.ApplyResources(TextBox5, "TextBox5")
        TextBox5.Name = "TextBox5"
        TextBox5.ReadOnly = True
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        resources.ApplyResources(Button10, "Button10")
        Button10.Name = "Button10"
        Button10.UseVisualStyleBackColor = True
        resources.ApplyResources(Button11, "Button11")
        Button11.Name = "Button11"
        Button11.UseVisualStyleBackColor = True
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        TextBox6.BackColor = Color.Gold
        resources.ApplyResources(TextBox6, "TextBox6")
        TextBox6.Name = "TextBox6"
        FlowLayoutPanel15.Controls.Add(AgostoListBox1)
        FlowLayoutPanel15.Controls.Add(LuglioListBox1)
        FlowLayoutPanel15.Controls.Add(MaggioListBox1)
        FlowLayoutPanel15.Controls.Add(MarzoListBox1)
        FlowLayoutPanel15.Controls.Add(GennaioListbox1)
        FlowLayoutPanel15.Controls.Add(AprileListBox1)
        FlowLayoutPanel15.Controls.Add(FebbraioListBox1)
        FlowLayoutPanel15.Controls.Add(GiugnoListBox1)
        FlowLayoutPanel15.Controls.Add(SettembreListBox1)
        FlowLayoutPanel15.Controls.Add(OttobreListBox1)
        FlowLayoutPanel15.Controls.Add(NovembreListBox1)
        FlowLayoutPanel15.Controls.Add(DicembreListBox1)
        resources.ApplyResources(FlowLayoutPanel15, "FlowLayoutPanel15")
        FlowLayoutPanel15.Name = "FlowLayoutPanel15"
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        TextBox7.BackColor = Color.Gold
        resources.ApplyResources(TextBox7, "TextBox7")
        TextBox7.Name = "TextBox7"
        TextBox8.BackColor = Color.Gold
        resources.ApplyResources(TextBox8, "TextBox8")
        TextBox8.Name = "TextBox8"
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        TextBox9.BackColor = Color.Gold
        resources.ApplyResources(TextBox9, "TextBox9")
        TextBox9.Name = "TextBox9"
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        ComboBox1.BackColor = Color.Gold
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5")})
        resources.ApplyResources(ComboBox1, "ComboBox1")
        ComboBox1.Name = "ComboBox1"
        ComboBox2.FormattingEnabled = True
        ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4"), resources.GetString("ComboBox2.Items5")})
        resources.ApplyResources(ComboBox2, "ComboBox2")
        ComboBox2.Name = "ComboBox2"
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        resources.ApplyResources(Button12, "Button12")
        Button12.Name = "Button12"
        Button12.UseVisualStyleBackColor = True
        ListBox1.FormattingEnabled = True
        resources.ApplyResources(ListBox1, "ListBox1")
        ListBox1.Name = "ListBox1"
        ListBox2.FormattingEnabled = True
        resources.ApplyResources(ListBox2, "ListBox2")
        ListBox2.Name = "ListBox2"
        ListBox3.FormattingEnabled = True
        resources.ApplyResources(ListBox3, "ListBox3")
        ListBox3.Name = "ListBox3"
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        resources.ApplyResources(CheckBox1, "CheckBox1")
        CheckBox1.Name = "CheckBox1"
        CheckBox1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me, "$this")
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.LightSteelBlue
        Controls.Add(CheckBox1)
        Controls.Add(Label15)
        Controls.Add(ListBox3)
        Controls.Add(ListBox2)
        Controls.Add(ListBox1)
        Controls.Add(Button12)
        Controls.Add(Label14)
        Controls.Add(ComboBox2)
        Controls.Add(ComboBox1)
        Controls.Add(Label13)
        Controls.Add(TextBox9)
        Controls.Add(Label12)
        Controls.Add(TextBox8)
        Controls.Add(TextBox7)
        Controls.Add(Label11)
        Controls.Add(Label10)
        Controls.Add(FlowLayoutPanel15)
        Controls.Add(TextBox6)
        Controls.Add(PictureBox553)
        Controls.Add(Label9)
        Controls.Add(Button11)
        Controls.Add(Button10)
        Controls.Add(Label8)
        Controls.Add(TextBox5)
        Controls.Add(Label7)
        Controls.Add(TextBox4)
        Controls.Add(Label6)
        Controls.Add(Label5)
        Controls.Add(Button9)
        Controls.Add(TextBox3)
        Controls.Add(TextBox2)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(ProgressBar1)
        Controls.Add(Button8)
        Controls.Add(TabControl1)
        Controls.Add(Button7)
        Controls.Add(Button6)
        Controls.Add(RichTextBox3)
        Controls.Add(TextBox1)
        Controls.Add(Button5)
        Controls.Add(RichTextBox2)
        Controls.Add(MaskedTextBox1)
        Controls.Add(Button4)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(RichTextBox1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        Name = "Form1"
        ContextMenuStrip2.ResumeLayout(False)
        ContextMenuStrip1.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        FlowLayoutPanel1.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox12, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox13, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox14, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox15, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox16, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox17, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox18, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox19, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox20, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox21, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox22, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox23, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox24, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox25, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox26, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox27, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox28, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox29, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox30, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox31, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox32, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox33, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox34, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox35, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox36, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox37, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox38, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox39, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox40, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox41, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox42, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox43, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox44, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox45, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox46, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox47, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox48, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox49, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox50, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox51, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox52, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox53, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox54, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox55, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox56, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox57, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox58, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox59, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox60, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox61, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox62, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox63, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox64, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox65, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox66, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox67, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox68, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox69, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox70, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox71, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox72, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox73, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox74, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox75, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox76, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox77, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox78, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox79, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox80, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox81, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox82, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox83, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox84, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox85, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox86, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox547, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox548, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox90, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox89, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox87, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox88, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox92, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox91, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox93, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox94, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox95, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox96, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox97, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox104, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox105, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox162, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox98, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox549, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox551, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox102, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox550, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox99, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox552, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox100, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox103, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox101, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox107, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox106, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage2.ResumeLayout(False)
        FlowLayoutPanel2.ResumeLayout(False)
        CType(PictureBox108, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox109, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox110, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox111, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox112, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox113, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox114, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox115, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox116, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox117, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox118, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox119, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox120, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox121, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox122, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox123, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox124, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox125, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox126, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox127, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox128, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox129, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox130, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox131, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox132, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox133, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox134, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox135, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox136, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox137, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox138, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox139, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox140, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox278, ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        FlowLayoutPanel3.ResumeLayout(False)
        CType(PictureBox141, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox142, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox143, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox144, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox145, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox146, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox147, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox148, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox149, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox150, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox151, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox152, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox153, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox154, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox155, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox156, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox157, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox158, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox159, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox160, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox161, ComponentModel.ISupportInitialize).EndInit()
        TabPage4.ResumeLayout(False)
        FlowLayoutPanel4.ResumeLayout(False)
        CType(PictureBox163, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox164, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox165, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox166, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox167, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox168, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox169, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox170, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox171, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox172, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox173, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox174, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox175, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox176, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox177, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox178, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox179, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox180, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox181, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox182, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox183, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox184, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox185, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox186, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox187, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox188, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox189, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox190, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox191, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox192, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox193, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox194, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox195, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox196, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox197, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox198, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox199, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox200, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox201, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox202, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox203, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox204, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox205, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox206, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox207, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox208, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox209, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox210, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox211, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox212, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox213, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox214, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox215, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox216, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox217, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox218, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox219, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox220, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox221, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox222, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox223, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox224, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox225, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox226, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox227, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox228, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox229, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox230, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox231, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox232, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox233, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox234, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox235, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox236, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox237, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox238, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox239, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox240, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox241, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox242, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox243, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox244, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox245, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox246, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox247, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox248, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox249, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox250, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox251, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox252, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox253, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox254, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox255, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox256, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox257, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox258, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox259, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox260, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox261, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox262, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox263, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox264, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox265, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox266, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox267, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox268, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox269, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox270, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox271, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox272, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox273, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox274, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox275, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox276, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox277, ComponentModel.ISupportInitialize).EndInit()
        TabPage5.ResumeLayout(False)
        FlowLayoutPanel5.ResumeLayout(False)
        CType(PictureBox279, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox280, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox281, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox282, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox283, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox284, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox285, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox286, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox287, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox288, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox289, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox290, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox291, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox292, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox293, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox294, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox295, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox296, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox297, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox298, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox299, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox300, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox301, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox302, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox303, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox304, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox305, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox306, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox307, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox308, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox309, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox310, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox311, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox312, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox313, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox314, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox315, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox316, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox317, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox318, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox319, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox320, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox321, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox322, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox323, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox324, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox325, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox326, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox327, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox328, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox329, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox330, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox331, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox332, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox333, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox334, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox335, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox336, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox337, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox338, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox339, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox340, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox341, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox342, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox343, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox344, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox345, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox346, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox347, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox348, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox349, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox350, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox351, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox352, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox353, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox354, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox355, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox356, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox357, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox358, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox359, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox360, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox361, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox362, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox363, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox364, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox365, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox366, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox367, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox368, ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
