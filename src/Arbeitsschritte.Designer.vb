<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Arbeitsschritte
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Arbeitsschritte))
        Me.textBox5 = New System.Windows.Forms.TextBox()
        Me.comboBox24 = New System.Windows.Forms.ComboBox()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.label28 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.comboBox26 = New System.Windows.Forms.ComboBox()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.label30 = New System.Windows.Forms.Label()
        Me.comboBox12 = New System.Windows.Forms.ComboBox()
        Me.label29 = New System.Windows.Forms.Label()
        Me.comboBox23 = New System.Windows.Forms.ComboBox()
        Me.label26 = New System.Windows.Forms.Label()
        Me.comboBox10 = New System.Windows.Forms.ComboBox()
        Me.comboBox25 = New System.Windows.Forms.ComboBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.comboBox13 = New System.Windows.Forms.ComboBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.button11 = New System.Windows.Forms.Button()
        Me.button9 = New System.Windows.Forms.Button()
        Me.EN = New System.Windows.Forms.Button()
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.checkBox2 = New System.Windows.Forms.CheckBox()
        Me.comboBox21 = New System.Windows.Forms.ComboBox()
        Me.comboBox20 = New System.Windows.Forms.ComboBox()
        Me.label31 = New System.Windows.Forms.Label()
        Me.label36 = New System.Windows.Forms.Label()
        Me.checkBox1 = New System.Windows.Forms.CheckBox()
        Me.comboBox3 = New System.Windows.Forms.ComboBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.button8 = New System.Windows.Forms.Button()
        Me.button7 = New System.Windows.Forms.Button()
        Me.button5 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button6 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.comboBox9 = New System.Windows.Forms.ComboBox()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.label24 = New System.Windows.Forms.Label()
        Me.LK1 = New System.Windows.Forms.GroupBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.comboBox7 = New System.Windows.Forms.ComboBox()
        Me.label9 = New System.Windows.Forms.Label()
        Me.comboBox6 = New System.Windows.Forms.ComboBox()
        Me.VALTAREX_act = New System.Windows.Forms.CheckBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.comboBox4 = New System.Windows.Forms.ComboBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.checkedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.comboBox8 = New System.Windows.Forms.ComboBox()
        Me.comboBox11 = New System.Windows.Forms.ComboBox()
        Me.comboBox22 = New System.Windows.Forms.ComboBox()
        Me.comboBox5 = New System.Windows.Forms.ComboBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.comboBox19 = New System.Windows.Forms.ComboBox()
        Me.label21 = New System.Windows.Forms.Label()
        Me.comboBox17 = New System.Windows.Forms.ComboBox()
        Me.comboBox18 = New System.Windows.Forms.ComboBox()
        Me.button10 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label19 = New System.Windows.Forms.Label()
        Me.comboBox16 = New System.Windows.Forms.ComboBox()
        Me.label18 = New System.Windows.Forms.Label()
        Me.comboBox14 = New System.Windows.Forms.ComboBox()
        Me.comboBox15 = New System.Windows.Forms.ComboBox()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.label17 = New System.Windows.Forms.Label()
        Me.groupBox3.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.LK1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'textBox5
        '
        Me.textBox5.Location = New System.Drawing.Point(191, 68)
        Me.textBox5.Multiline = True
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New System.Drawing.Size(36, 20)
        Me.textBox5.TabIndex = 26
        Me.textBox5.Text = "99,9"
        '
        'comboBox24
        '
        Me.comboBox24.FormattingEnabled = True
        Me.comboBox24.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox24.Location = New System.Drawing.Point(80, 19)
        Me.comboBox24.Name = "comboBox24"
        Me.comboBox24.Size = New System.Drawing.Size(36, 21)
        Me.comboBox24.TabIndex = 29
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(191, 68)
        Me.textBox9.Multiline = True
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(36, 20)
        Me.textBox9.TabIndex = 26
        Me.textBox9.Text = "99,9"
        '
        'textBox10
        '
        Me.textBox10.Location = New System.Drawing.Point(104, 68)
        Me.textBox10.Multiline = True
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New System.Drawing.Size(36, 20)
        Me.textBox10.TabIndex = 26
        Me.textBox10.Text = "99,9"
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(9, 71)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(89, 13)
        Me.label28.TabIndex = 28
        Me.label28.Text = "Arbeit_Meister [h]"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(141, 71)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(44, 13)
        Me.label16.TabIndex = 29
        Me.label16.Text = "Lehrling"
        '
        'comboBox26
        '
        Me.comboBox26.FormattingEnabled = True
        Me.comboBox26.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox26.Location = New System.Drawing.Point(80, 19)
        Me.comboBox26.Name = "comboBox26"
        Me.comboBox26.Size = New System.Drawing.Size(36, 21)
        Me.comboBox26.TabIndex = 29
        '
        'textBox7
        '
        Me.textBox7.Location = New System.Drawing.Point(191, 68)
        Me.textBox7.Multiline = True
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New System.Drawing.Size(36, 20)
        Me.textBox7.TabIndex = 26
        Me.textBox7.Text = "99,9"
        '
        'textBox8
        '
        Me.textBox8.Location = New System.Drawing.Point(104, 68)
        Me.textBox8.Multiline = True
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New System.Drawing.Size(36, 20)
        Me.textBox8.TabIndex = 26
        Me.textBox8.Text = "99,9"
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(9, 71)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(89, 13)
        Me.label23.TabIndex = 28
        Me.label23.Text = "Arbeit_Meister [h]"
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(141, 71)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(44, 13)
        Me.label27.TabIndex = 29
        Me.label27.Text = "Lehrling"
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.label27)
        Me.groupBox3.Controls.Add(Me.comboBox24)
        Me.groupBox3.Controls.Add(Me.textBox9)
        Me.groupBox3.Controls.Add(Me.textBox10)
        Me.groupBox3.Controls.Add(Me.label28)
        Me.groupBox3.Controls.Add(Me.label30)
        Me.groupBox3.Controls.Add(Me.comboBox12)
        Me.groupBox3.Controls.Add(Me.label29)
        Me.groupBox3.Controls.Add(Me.comboBox23)
        Me.groupBox3.Location = New System.Drawing.Point(266, 462)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(239, 96)
        Me.groupBox3.TabIndex = 50
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "LK4"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(9, 45)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(68, 13)
        Me.label30.TabIndex = 24
        Me.label30.Text = "Sonder SafG"
        '
        'comboBox12
        '
        Me.comboBox12.FormattingEnabled = True
        Me.comboBox12.Items.AddRange(New Object() {"Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox12.Location = New System.Drawing.Point(80, 42)
        Me.comboBox12.Name = "comboBox12"
        Me.comboBox12.Size = New System.Drawing.Size(147, 21)
        Me.comboBox12.TabIndex = 23
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(9, 22)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(66, 13)
        Me.label29.TabIndex = 22
        Me.label29.Text = "Sonder.Wkz"
        '
        'comboBox23
        '
        Me.comboBox23.FormattingEnabled = True
        Me.comboBox23.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox23.Location = New System.Drawing.Point(120, 19)
        Me.comboBox23.Name = "comboBox23"
        Me.comboBox23.Size = New System.Drawing.Size(107, 21)
        Me.comboBox23.TabIndex = 21
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(9, 45)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(68, 13)
        Me.label26.TabIndex = 24
        Me.label26.Text = "Sonder SafG"
        '
        'comboBox10
        '
        Me.comboBox10.FormattingEnabled = True
        Me.comboBox10.Items.AddRange(New Object() {"Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox10.Location = New System.Drawing.Point(80, 42)
        Me.comboBox10.Name = "comboBox10"
        Me.comboBox10.Size = New System.Drawing.Size(147, 21)
        Me.comboBox10.TabIndex = 23
        '
        'comboBox25
        '
        Me.comboBox25.FormattingEnabled = True
        Me.comboBox25.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox25.Location = New System.Drawing.Point(120, 19)
        Me.comboBox25.Name = "comboBox25"
        Me.comboBox25.Size = New System.Drawing.Size(107, 21)
        Me.comboBox25.TabIndex = 21
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(8, 45)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(68, 13)
        Me.label14.TabIndex = 31
        Me.label14.Text = "Sonder SafG"
        '
        'comboBox13
        '
        Me.comboBox13.FormattingEnabled = True
        Me.comboBox13.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox13.Location = New System.Drawing.Point(80, 19)
        Me.comboBox13.Name = "comboBox13"
        Me.comboBox13.Size = New System.Drawing.Size(36, 21)
        Me.comboBox13.TabIndex = 29
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(141, 71)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(44, 13)
        Me.label12.TabIndex = 29
        Me.label12.Text = "Lehrling"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(8, 22)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(66, 13)
        Me.label15.TabIndex = 30
        Me.label15.Text = "Sonder.Wkz"
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(9, 22)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(66, 13)
        Me.label25.TabIndex = 22
        Me.label25.Text = "Sonder.Wkz"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label16)
        Me.groupBox2.Controls.Add(Me.comboBox26)
        Me.groupBox2.Controls.Add(Me.textBox7)
        Me.groupBox2.Controls.Add(Me.textBox8)
        Me.groupBox2.Controls.Add(Me.label23)
        Me.groupBox2.Controls.Add(Me.label26)
        Me.groupBox2.Controls.Add(Me.comboBox10)
        Me.groupBox2.Controls.Add(Me.label25)
        Me.groupBox2.Controls.Add(Me.comboBox25)
        Me.groupBox2.Location = New System.Drawing.Point(17, 462)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(239, 96)
        Me.groupBox2.TabIndex = 51
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "LK3"
        '
        'button11
        '
        Me.button11.Location = New System.Drawing.Point(390, 60)
        Me.button11.Name = "button11"
        Me.button11.Size = New System.Drawing.Size(34, 23)
        Me.button11.TabIndex = 66
        Me.button11.Text = "TR"
        Me.button11.UseVisualStyleBackColor = True
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(314, 61)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(30, 23)
        Me.button9.TabIndex = 64
        Me.button9.Text = "ES"
        Me.button9.UseVisualStyleBackColor = True
        '
        'EN
        '
        Me.EN.Location = New System.Drawing.Point(278, 61)
        Me.EN.Name = "EN"
        Me.EN.Size = New System.Drawing.Size(30, 23)
        Me.EN.TabIndex = 63
        Me.EN.Text = "EN"
        Me.EN.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.checkBox2)
        Me.groupBox5.Controls.Add(Me.comboBox21)
        Me.groupBox5.Controls.Add(Me.comboBox20)
        Me.groupBox5.Controls.Add(Me.label31)
        Me.groupBox5.Controls.Add(Me.label36)
        Me.groupBox5.Controls.Add(Me.checkBox1)
        Me.groupBox5.Controls.Add(Me.comboBox3)
        Me.groupBox5.Controls.Add(Me.label6)
        Me.groupBox5.Location = New System.Drawing.Point(15, 177)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(488, 72)
        Me.groupBox5.TabIndex = 59
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Arbeitsart / -Wahrscheinlichkeit"
        '
        'checkBox2
        '
        Me.checkBox2.AutoSize = True
        Me.checkBox2.Location = New System.Drawing.Point(296, 43)
        Me.checkBox2.Name = "checkBox2"
        Me.checkBox2.Size = New System.Drawing.Size(180, 17)
        Me.checkBox2.TabIndex = 34
        Me.checkBox2.Text = "Macht VALTAREX beim Jahres-Service"
        Me.checkBox2.UseVisualStyleBackColor = True
        '
        'comboBox21
        '
        Me.comboBox21.FormattingEnabled = True
        Me.comboBox21.Items.AddRange(New Object() {"0 - Nie", "1 - regulär ", "2 - unwahrscheinlich", "3 - Spezial", "4 - #Platzhalter"})
        Me.comboBox21.Location = New System.Drawing.Point(61, 19)
        Me.comboBox21.Name = "comboBox21"
        Me.comboBox21.Size = New System.Drawing.Size(141, 21)
        Me.comboBox21.TabIndex = 33
        '
        'comboBox20
        '
        Me.comboBox20.FormattingEnabled = True
        Me.comboBox20.Items.AddRange(New Object() {"0 - Nie", "1 - regulär ", "2 - unwahrscheinlich", "3 - Spezial", "4 - #Platzhalter"})
        Me.comboBox20.Location = New System.Drawing.Point(61, 45)
        Me.comboBox20.Name = "comboBox20"
        Me.comboBox20.Size = New System.Drawing.Size(141, 21)
        Me.comboBox20.TabIndex = 33
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(17, 22)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(38, 13)
        Me.label31.TabIndex = 22
        Me.label31.Text = "Kunde"
        '
        'label36
        '
        Me.label36.AutoSize = True
        Me.label36.Location = New System.Drawing.Point(20, 48)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(30, 13)
        Me.label36.TabIndex = 22
        Me.label36.Text = "VALTAREX"
        '
        'checkBox1
        '
        Me.checkBox1.AutoSize = True
        Me.checkBox1.Location = New System.Drawing.Point(296, 21)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(157, 17)
        Me.checkBox1.TabIndex = 16
        Me.checkBox1.Text = "Speziell Arbeit -> Nur Extern"
        Me.checkBox1.UseVisualStyleBackColor = True
        '
        'comboBox3
        '
        Me.comboBox3.FormattingEnabled = True
        Me.comboBox3.Items.AddRange(New Object() {"W", "M", "M3", "Y", "Y03", "Y10"})
        Me.comboBox3.Location = New System.Drawing.Point(227, 41)
        Me.comboBox3.Name = "comboBox3"
        Me.comboBox3.Size = New System.Drawing.Size(36, 21)
        Me.comboBox3.TabIndex = 14
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(224, 22)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(42, 13)
        Me.label6.TabIndex = 15
        Me.label6.Text = "Interval"
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(509, 12)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(75, 58)
        Me.button8.TabIndex = 62
        Me.button8.Text = "Search WF"
        Me.button8.UseVisualStyleBackColor = True
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(509, 134)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(75, 52)
        Me.button7.TabIndex = 61
        Me.button7.Text = "Save WF"
        Me.button7.UseVisualStyleBackColor = True
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(509, 192)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(75, 58)
        Me.button5.TabIndex = 58
        Me.button5.Text = "Clear Mask"
        Me.button5.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(509, 360)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(75, 33)
        Me.button4.TabIndex = 57
        Me.button4.Text = "LK1-> All LK"
        Me.button4.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(509, 455)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(75, 23)
        Me.button3.TabIndex = 56
        Me.button3.Text = "LK3-> LK4"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(509, 76)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(75, 52)
        Me.button6.TabIndex = 60
        Me.button6.Text = "Copy WF"
        Me.button6.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(509, 426)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 23)
        Me.button2.TabIndex = 55
        Me.button2.Text = "LK2-> LK3"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(509, 398)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 54
        Me.button1.Text = "LK1-> LK2"
        Me.button1.UseVisualStyleBackColor = True
        '
        'textBox6
        '
        Me.textBox6.Location = New System.Drawing.Point(104, 68)
        Me.textBox6.Multiline = True
        Me.textBox6.Name = "textBox6"
        Me.textBox6.Size = New System.Drawing.Size(36, 20)
        Me.textBox6.TabIndex = 26
        Me.textBox6.Text = "99,9"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(9, 71)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(89, 13)
        Me.label13.TabIndex = 28
        Me.label13.Text = "Arbeit_Meister [h]"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(141, 71)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(44, 13)
        Me.label11.TabIndex = 29
        Me.label11.Text = "Lehrling"
        '
        'comboBox9
        '
        Me.comboBox9.FormattingEnabled = True
        Me.comboBox9.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox9.Location = New System.Drawing.Point(80, 19)
        Me.comboBox9.Name = "comboBox9"
        Me.comboBox9.Size = New System.Drawing.Size(36, 21)
        Me.comboBox9.TabIndex = 29
        '
        'textBox4
        '
        Me.textBox4.Location = New System.Drawing.Point(191, 68)
        Me.textBox4.Multiline = True
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(36, 20)
        Me.textBox4.TabIndex = 26
        Me.textBox4.Text = "99,9"
        '
        'textBox3
        '
        Me.textBox3.Location = New System.Drawing.Point(104, 68)
        Me.textBox3.Multiline = True
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(36, 20)
        Me.textBox3.TabIndex = 26
        Me.textBox3.Text = "99,9"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(9, 71)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(89, 13)
        Me.label24.TabIndex = 28
        Me.label24.Text = "Arbeit_Meister [h]"
        '
        'LK1
        '
        Me.LK1.Controls.Add(Me.label11)
        Me.LK1.Controls.Add(Me.comboBox9)
        Me.LK1.Controls.Add(Me.textBox4)
        Me.LK1.Controls.Add(Me.textBox3)
        Me.LK1.Controls.Add(Me.label24)
        Me.LK1.Controls.Add(Me.label10)
        Me.LK1.Controls.Add(Me.comboBox7)
        Me.LK1.Controls.Add(Me.label9)
        Me.LK1.Controls.Add(Me.comboBox6)
        Me.LK1.Location = New System.Drawing.Point(15, 360)
        Me.LK1.Name = "LK1"
        Me.LK1.Size = New System.Drawing.Size(239, 96)
        Me.LK1.TabIndex = 52
        Me.LK1.TabStop = False
        Me.LK1.Text = "LK1"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(9, 45)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(68, 13)
        Me.label10.TabIndex = 24
        Me.label10.Text = "Sonder SafG"
        '
        'comboBox7
        '
        Me.comboBox7.FormattingEnabled = True
        Me.comboBox7.Items.AddRange(New Object() {"Chevron MECHANISM LPS32 (VG32)", "Chevron MECHANISM LPS46 (VG46)", "Chevron MECHANISM LPS68 (VG68)", "Chevron NL Gear Compound 150 (VG150)", "Chevron NL Gear Compound 200 (VG200)", "DEA Astrom HL 32 (VG32)", "DEA Astrom HL 46 (VG46)", "DEA Astrom HL 68 (VG68)", "Elf Elfolna 100 (VG100)", "Elf Elfolna 150 (VG150)", "Elf Elfolna 22 (VG22)", "Elf Elfolna 32 (VG32)", "Elf Elfolna 46 (VG46)", "Elf Elfolna 68 (VG68)", "Elf Reductelf SP220 (VG220)", "ESSO Nuray 22 (VG22)", "ESSO TERESSO 100 (VG100)", "ESSO TERESSO 150 (VG150)", "ESSO TERESSO 220 (VG220)", "ESSO TERESSO 32 (VG32)", "ESSO TERESSO 46 (VG46)", "ESSO TERESSO 68 (VG68)", "Fuchs Renolin DTA 32 (VG32)", "Fuchs Renolin DTA 46 (VG46)", "Fuchs Renolin DTA 68 (VG68)", "Gulf Harmony 100 (VG100)", "Gulf Harmony 150 (VG150)", "Gulf Harmony 220 (VG220)", "Gulf Harmony 32 (VG32)", "Gulf Harmony 46 (VG46)", "Gulf Harmony 68 (VG68)", "Kluber LAMORA HLP 32 (VG32)", "Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox7.Location = New System.Drawing.Point(80, 42)
        Me.comboBox7.Name = "comboBox7"
        Me.comboBox7.Size = New System.Drawing.Size(147, 21)
        Me.comboBox7.TabIndex = 23
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(9, 22)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(66, 13)
        Me.label9.TabIndex = 22
        Me.label9.Text = "Sonder.Wkz"
        '
        'comboBox6
        '
        Me.comboBox6.FormattingEnabled = True
        Me.comboBox6.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox6.Location = New System.Drawing.Point(122, 19)
        Me.comboBox6.Name = "comboBox6"
        Me.comboBox6.Size = New System.Drawing.Size(107, 21)
        Me.comboBox6.TabIndex = 21
        '
        'VALTAREX_act
        '
        Me.VALTAREX_act.AutoSize = True
        Me.VALTAREX_act.Location = New System.Drawing.Point(509, 271)
        Me.VALTAREX_act.Name = "VALTAREX_act"
        Me.VALTAREX_act.Size = New System.Drawing.Size(84, 17)
        Me.VALTAREX_act.TabIndex = 48
        Me.VALTAREX_act.Text = "Dataset_act"
        Me.VALTAREX_act.UseVisualStyleBackColor = True
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(12, 32)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(58, 13)
        Me.label7.TabIndex = 47
        Me.label7.Text = "Überschrift"
        '
        'comboBox4
        '
        Me.comboBox4.FormattingEnabled = True
        Me.comboBox4.Items.AddRange(New Object() {"_RIEMEN:", "_ALLGEMEIN", "_LAUFRAD:", "_LEITAPPARAT:", "_LEITAPPARAT ZYLINDER", "_HAUPTABSPERRORGAN", "_HAUPTABSPERRORGAN ZYLINDER", "_TURBINENHYDRAULIK:", "_GENERATOR - MarelliMotori:", "_ALLGEMEIN_PUMPENSUMPF", "_GENERATOR", "_GENERATOR - TES_Öl-Lagerrung:", "_ABDICHTUNG", "_SAUGROHR", "_Signale ?", "_ZENTRAL SCHMIERUNG:", "_LAUFRAD VERSTELLUNG", "_VORDEREN LAGERUNG: (Führungslager)", "_OBEREN LAGERUNG: (Radiallager, Axiallager bzw. Getriebseitig)", "_RINGLEITUNG ZULEITUNG", "_GENERATOR - AEM:", "_GENERATOR - TES:", "_GENERATOR - TES_Fett-Lagerung:", "_GENERATOR - INDAR:", "_GENERATOR - INDAR_Lagerung:"})
        Me.comboBox4.Location = New System.Drawing.Point(74, 28)
        Me.comboBox4.Name = "comboBox4"
        Me.comboBox4.Size = New System.Drawing.Size(207, 21)
        Me.comboBox4.TabIndex = 46
        Me.comboBox4.Text = "_SONDER"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(293, 36)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(48, 13)
        Me.label5.TabIndex = 45
        Me.label5.Text = "Lieferant"
        '
        'comboBox2
        '
        Me.comboBox2.FormattingEnabled = True
        Me.comboBox2.Items.AddRange(New Object() {"VALTAREX", "TES", "INDAR", "MarelliMotori", "AEM"})
        Me.comboBox2.Location = New System.Drawing.Point(345, 32)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(66, 21)
        Me.comboBox2.TabIndex = 44
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(12, 9)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(56, 13)
        Me.label4.TabIndex = 43
        Me.label4.Text = "ABAS_BG"
        '
        'comboBox1
        '
        Me.comboBox1.FormattingEnabled = True
        Me.comboBox1.Items.AddRange(New Object() {"1200.01", "1300.02", "1400.01", "1400.07", "1800.09", "2000.01"})
        Me.comboBox1.Location = New System.Drawing.Point(74, 5)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(207, 21)
        Me.comboBox1.TabIndex = 42
        Me.comboBox1.Text = "9999.99"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(297, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(41, 13)
        Me.label3.TabIndex = 41
        Me.label3.Text = "WF_ID"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(15, 86)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(409, 85)
        Me.textBox2.TabIndex = 40
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(344, 6)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(67, 20)
        Me.textBox1.TabIndex = 39
        Me.textBox1.Text = "WF000001"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(432, 10)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(37, 16)
        Me.label2.TabIndex = 38
        Me.label2.Text = "TArt"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(12, 60)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(171, 16)
        Me.label1.TabIndex = 37
        Me.label1.Text = "Tätigkeitsbeschreibung"
        '
        'checkedListBox1
        '
        Me.checkedListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.checkedListBox1.FormattingEnabled = True
        Me.checkedListBox1.Items.AddRange(New Object() {"FSPH", "FSPV", "PTH", "PTV", "KSPH", "KSPV", "KR", "KSA", "KST"})
        Me.checkedListBox1.Location = New System.Drawing.Point(435, 32)
        Me.checkedListBox1.Name = "checkedListBox1"
        Me.checkedListBox1.Size = New System.Drawing.Size(68, 139)
        Me.checkedListBox1.TabIndex = 36
        '
        'comboBox8
        '
        Me.comboBox8.FormattingEnabled = True
        Me.comboBox8.Items.AddRange(New Object() {"Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox8.Location = New System.Drawing.Point(80, 42)
        Me.comboBox8.Name = "comboBox8"
        Me.comboBox8.Size = New System.Drawing.Size(147, 21)
        Me.comboBox8.TabIndex = 23
        '
        'comboBox11
        '
        Me.comboBox11.FormattingEnabled = True
        Me.comboBox11.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox11.Location = New System.Drawing.Point(120, 19)
        Me.comboBox11.Name = "comboBox11"
        Me.comboBox11.Size = New System.Drawing.Size(107, 21)
        Me.comboBox11.TabIndex = 21
        '
        'comboBox22
        '
        Me.comboBox22.FormattingEnabled = True
        Me.comboBox22.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox22.Location = New System.Drawing.Point(329, 17)
        Me.comboBox22.Name = "comboBox22"
        Me.comboBox22.Size = New System.Drawing.Size(36, 21)
        Me.comboBox22.TabIndex = 29
        '
        'comboBox5
        '
        Me.comboBox5.FormattingEnabled = True
        Me.comboBox5.Items.AddRange(New Object() {"1 - -", "2 - ET", "3 - Hilfsmittel", "4 - Hydraulik", "5 - Mechanik", "6 - Messgerät", "7 - Sanitär"})
        Me.comboBox5.Location = New System.Drawing.Point(80, 17)
        Me.comboBox5.Name = "comboBox5"
        Me.comboBox5.Size = New System.Drawing.Size(36, 21)
        Me.comboBox5.TabIndex = 29
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(9, 74)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(55, 13)
        Me.label22.TabIndex = 28
        Me.label22.Text = "GefStoff 1"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(9, 47)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(69, 13)
        Me.label20.TabIndex = 28
        Me.label20.Text = "Safety Gear1"
        '
        'comboBox19
        '
        Me.comboBox19.FormattingEnabled = True
        Me.comboBox19.Items.AddRange(New Object() {"Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox19.Location = New System.Drawing.Point(80, 71)
        Me.comboBox19.Name = "comboBox19"
        Me.comboBox19.Size = New System.Drawing.Size(147, 21)
        Me.comboBox19.TabIndex = 27
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(254, 74)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(55, 13)
        Me.label21.TabIndex = 26
        Me.label21.Text = "GefStoff 2"
        '
        'comboBox17
        '
        Me.comboBox17.FormattingEnabled = True
        Me.comboBox17.Items.AddRange(New Object() {"Gehörschutz", "Handschuhe: Arbeit", "Handschuhe: Chemie", "Handschuhe: Kälte", "Handschuhe: Niederpannung", "Öl-Bindemittel"})
        Me.comboBox17.Location = New System.Drawing.Point(80, 44)
        Me.comboBox17.Name = "comboBox17"
        Me.comboBox17.Size = New System.Drawing.Size(147, 21)
        Me.comboBox17.TabIndex = 27
        '
        'comboBox18
        '
        Me.comboBox18.FormattingEnabled = True
        Me.comboBox18.Items.AddRange(New Object() {"Kluber LAMORA HLP 46 (VG46)", "Kluber LAMORA HLP 68 (VG68)", "Mobil DTE 27 (VG100)", "Mobil DTE Oil BB (VG220)", "Mobil DTE Oil Extra Heavy (VG150)", "Mobil DTE Oil Heavy Medium (VG68)", "Mobil DTE Oil Light (VG32)", "Mobil DTE Oil Medium (VG46)", "Mobil Velocite Oil No.10 (VG22)", "Shell Tellus Oil 32 (VG32)", "Shell Tellus Oil 46 (VG46)", "Shell Tellus Oil 68 (VG68)", "Shell Turbo T100 (VG100)", "Shell Turbo T32 (VG32)", "Shell Turbo T46 (VG46)", "Shell Turbo T68 (VG68)", "Shell Vitrea 22 (VG22)", "Shell Vitrea M150 (VG150)", "Shell Vitrea M220 (VG220)", "Texaco Rando HD22 (VG22)", "Texaco Regal R&O 100 (VG100)", "Texaco Regal R&O 150 (VG150)", "Texaco Regal R&O 220 (VG220)", "Texaco Regal R&O 32 (VG32)", "Texaco Regal R&O 46 (VG46)", "Texaco Regal R&O 68 (VG68)", "Total Azolla ZS 22 (VG22)", "Total Azolla ZS 32 (VG32)", "Total Azolla ZS 46 (VG46)", "Total Azolla ZS 68 (VG68)", "Total Azolla ZS100 (VG100)", "Total Azolla ZS150 (VG150)", "Total Azolla ZS220 (VG220)"})
        Me.comboBox18.Location = New System.Drawing.Point(329, 71)
        Me.comboBox18.Name = "comboBox18"
        Me.comboBox18.Size = New System.Drawing.Size(147, 21)
        Me.comboBox18.TabIndex = 25
        '
        'button10
        '
        Me.button10.Location = New System.Drawing.Point(350, 61)
        Me.button10.Name = "button10"
        Me.button10.Size = New System.Drawing.Size(34, 23)
        Me.button10.TabIndex = 65
        Me.button10.Text = "RO"
        Me.button10.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label14)
        Me.groupBox1.Controls.Add(Me.comboBox13)
        Me.groupBox1.Controls.Add(Me.label12)
        Me.groupBox1.Controls.Add(Me.label15)
        Me.groupBox1.Controls.Add(Me.textBox5)
        Me.groupBox1.Controls.Add(Me.textBox6)
        Me.groupBox1.Controls.Add(Me.label13)
        Me.groupBox1.Controls.Add(Me.comboBox8)
        Me.groupBox1.Controls.Add(Me.comboBox11)
        Me.groupBox1.Location = New System.Drawing.Point(264, 360)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(239, 96)
        Me.groupBox1.TabIndex = 49
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "LK2"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(254, 47)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(69, 13)
        Me.label19.TabIndex = 26
        Me.label19.Text = "Safety Gear2"
        '
        'comboBox16
        '
        Me.comboBox16.FormattingEnabled = True
        Me.comboBox16.Items.AddRange(New Object() {"Gehörschutz", "Handschuhe: Arbeit", "Handschuhe: Chemie", "Handschuhe: Kälte", "Handschuhe: Niederpannung", "Öl-Bindemittel"})
        Me.comboBox16.Location = New System.Drawing.Point(329, 44)
        Me.comboBox16.Name = "comboBox16"
        Me.comboBox16.Size = New System.Drawing.Size(147, 21)
        Me.comboBox16.TabIndex = 25
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(9, 20)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(62, 13)
        Me.label18.TabIndex = 22
        Me.label18.Text = "Werkzeug1"
        '
        'comboBox14
        '
        Me.comboBox14.FormattingEnabled = True
        Me.comboBox14.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox14.Location = New System.Drawing.Point(369, 17)
        Me.comboBox14.Name = "comboBox14"
        Me.comboBox14.Size = New System.Drawing.Size(107, 21)
        Me.comboBox14.TabIndex = 21
        '
        'comboBox15
        '
        Me.comboBox15.FormattingEnabled = True
        Me.comboBox15.Items.AddRange(New Object() {"DBa-Messgerät", "Drehmoment-Schlüssel", "Ersatzventil", "Fettpresse", "Fühlerlehre ", "Fusselfreies Reiningungstuch", "Geeichter Manometer", "Hammer", "Hydraulik: Filteraggregat", "Hydraulik: Mess- & Analyse-Einheit", "Hydraulik: Universal Füll- und Prüfvorrichtung", "Hydraulikfilter", "Messschlauch SMA", "Rollmeter", "Schraubenschlüssel-Set", "Schwingungsmessgerät", "Stopp-Uhr", "Taschenlampe", "Temperatur-Messgerät", "Wanddicken-Messgerät"})
        Me.comboBox15.Location = New System.Drawing.Point(120, 17)
        Me.comboBox15.Name = "comboBox15"
        Me.comboBox15.Size = New System.Drawing.Size(107, 21)
        Me.comboBox15.TabIndex = 21
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.comboBox22)
        Me.groupBox4.Controls.Add(Me.comboBox5)
        Me.groupBox4.Controls.Add(Me.label22)
        Me.groupBox4.Controls.Add(Me.label20)
        Me.groupBox4.Controls.Add(Me.comboBox19)
        Me.groupBox4.Controls.Add(Me.label21)
        Me.groupBox4.Controls.Add(Me.comboBox17)
        Me.groupBox4.Controls.Add(Me.comboBox18)
        Me.groupBox4.Controls.Add(Me.label19)
        Me.groupBox4.Controls.Add(Me.comboBox16)
        Me.groupBox4.Controls.Add(Me.label17)
        Me.groupBox4.Controls.Add(Me.label18)
        Me.groupBox4.Controls.Add(Me.comboBox14)
        Me.groupBox4.Controls.Add(Me.comboBox15)
        Me.groupBox4.Location = New System.Drawing.Point(15, 255)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(488, 99)
        Me.groupBox4.TabIndex = 53
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Allgemein"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(254, 20)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(62, 13)
        Me.label17.TabIndex = 24
        Me.label17.Text = "Werkzeug2"
        '
        'Arbeitsschritte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 564)
        Me.Controls.Add(Me.groupBox3)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.button11)
        Me.Controls.Add(Me.button9)
        Me.Controls.Add(Me.EN)
        Me.Controls.Add(Me.groupBox5)
        Me.Controls.Add(Me.button8)
        Me.Controls.Add(Me.button7)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.LK1)
        Me.Controls.Add(Me.VALTAREX_act)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.comboBox4)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.comboBox2)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.checkedListBox1)
        Me.Controls.Add(Me.button10)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Arbeitsschritte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arbeitsschritte"
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.LK1.ResumeLayout(False)
        Me.LK1.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox5 As System.Windows.Forms.TextBox
    Private WithEvents comboBox24 As System.Windows.Forms.ComboBox
    Private WithEvents textBox9 As System.Windows.Forms.TextBox
    Private WithEvents textBox10 As System.Windows.Forms.TextBox
    Private WithEvents label28 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents comboBox26 As System.Windows.Forms.ComboBox
    Private WithEvents textBox7 As System.Windows.Forms.TextBox
    Private WithEvents textBox8 As System.Windows.Forms.TextBox
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents label27 As System.Windows.Forms.Label
    Private WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents label30 As System.Windows.Forms.Label
    Private WithEvents comboBox12 As System.Windows.Forms.ComboBox
    Private WithEvents label29 As System.Windows.Forms.Label
    Private WithEvents comboBox23 As System.Windows.Forms.ComboBox
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents comboBox10 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox25 As System.Windows.Forms.ComboBox
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents comboBox13 As System.Windows.Forms.ComboBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label25 As System.Windows.Forms.Label
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents button11 As System.Windows.Forms.Button
    Private WithEvents button9 As System.Windows.Forms.Button
    Private WithEvents EN As System.Windows.Forms.Button
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents checkBox2 As System.Windows.Forms.CheckBox
    Private WithEvents comboBox21 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox20 As System.Windows.Forms.ComboBox
    Private WithEvents label31 As System.Windows.Forms.Label
    Private WithEvents label36 As System.Windows.Forms.Label
    Private WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Private WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents button8 As System.Windows.Forms.Button
    Private WithEvents button7 As System.Windows.Forms.Button
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents button4 As System.Windows.Forms.Button
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents button6 As System.Windows.Forms.Button
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents textBox6 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents comboBox9 As System.Windows.Forms.ComboBox
    Private WithEvents textBox4 As System.Windows.Forms.TextBox
    Private WithEvents textBox3 As System.Windows.Forms.TextBox
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents LK1 As System.Windows.Forms.GroupBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents comboBox7 As System.Windows.Forms.ComboBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents comboBox6 As System.Windows.Forms.ComboBox
    Private WithEvents VALTAREX_act As System.Windows.Forms.CheckBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents checkedListBox1 As System.Windows.Forms.CheckedListBox
    Private WithEvents comboBox8 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox11 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox22 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Private WithEvents label22 As System.Windows.Forms.Label
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents comboBox19 As System.Windows.Forms.ComboBox
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents comboBox17 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox18 As System.Windows.Forms.ComboBox
    Private WithEvents button10 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents comboBox16 As System.Windows.Forms.ComboBox
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents comboBox14 As System.Windows.Forms.ComboBox
    Private WithEvents comboBox15 As System.Windows.Forms.ComboBox
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents label17 As System.Windows.Forms.Label
End Class
