<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kalulation_finalmask
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Dim button3 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button1 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button2 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button4 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'button3
        '
        button3.Location = New System.Drawing.Point(9, 13)
        button3.Name = "button3"
        button3.Size = New System.Drawing.Size(269, 40)
        button3.TabIndex = 35
        button3.Text = "_Generiere Daten"
        button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Button1.Location = New System.Drawing.Point(12, 258)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(168, 38)
        Button1.TabIndex = 36
        Button1.Text = "_Im Explorer Anzeigen"
        Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Button2.Location = New System.Drawing.Point(186, 258)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(178, 38)
        Button2.TabIndex = 37
        Button2.Text = "_#Platzhalter"
        Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Button4.Location = New System.Drawing.Point(370, 258)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(168, 38)
        Button4.TabIndex = 37
        Button4.Text = "_Mail: Zip2Kunde"
        Button4.UseVisualStyleBackColor = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"Anreise Personen + Spezialisten OK", "Service-Umfang deklarieren - OK", "Service Spezial deklariert - OK", "Transport Werkezug OK", "Transport Sonder-Werkzeug OK", "Transport Gefahrenstoffe OK", "Transport Sicherheitsausrüstung OK"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(9, 19)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(216, 109)
        Me.CheckedListBox1.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 136)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Prüfung Eingabe-Daten"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.textBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 107)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Errors"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(9, 19)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(221, 82)
        Me.textBox2.TabIndex = 41
        Me.textBox2.Text = "-- ERROR --"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(button3)
        Me.GroupBox2.Controls.Add(Me.CheckedListBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(254, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(284, 249)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Daten generiert"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Items.AddRange(New Object() {"Angebot Service / Wartung abgelegt", "Angebot Werkzeug abgelegt", "Angebot Personenschutzausrüstung abgelegt", "Angebot für Gefahrenstoffe", "Angebot Spezial-Service abgelegt", "Angebot Spezial-Werkzeug abgelegt", "Checkliste Service-Umfang für Servicetechniker", "Packliste Service für Servicetechniker", "Dokument für erfolgreiche Wartung (Bericht)", "Sammlung Datenblätter Gefahrenstoffe", "Wartungshandbuch", "Jahresplan Wartung"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(9, 59)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(269, 184)
        Me.CheckedListBox2.TabIndex = 3
        '
        'Kalulation_finalmask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 304)
        Me.Controls.Add(Button4)
        Me.Controls.Add(Button2)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Kalulation_finalmask"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulation"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
End Class
