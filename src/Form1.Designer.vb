<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.b_Start = New System.Windows.Forms.Button
        Me.tb_Ausgabe = New System.Windows.Forms.TextBox
        Me.tb_AnzahlZeichen = New System.Windows.Forms.TextBox
        Me.cb_Sonderzeichen = New System.Windows.Forms.CheckBox
        Me.tb_Sonderzeichen = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cb_NurKleinschreibung = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pb_Clipboard = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cb_NurZahlen = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tb_Hinweis = New System.Windows.Forms.TextBox
        Me.pb_Logo = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.pb_Clipboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pb_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'b_Start
        '
        Me.b_Start.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.b_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_Start.Location = New System.Drawing.Point(37, 53)
        Me.b_Start.Name = "b_Start"
        Me.b_Start.Size = New System.Drawing.Size(158, 27)
        Me.b_Start.TabIndex = 4
        Me.b_Start.Text = "Passwort generieren"
        Me.b_Start.UseVisualStyleBackColor = True
        '
        'tb_Ausgabe
        '
        Me.tb_Ausgabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Ausgabe.Location = New System.Drawing.Point(37, 134)
        Me.tb_Ausgabe.Name = "tb_Ausgabe"
        Me.tb_Ausgabe.Size = New System.Drawing.Size(268, 21)
        Me.tb_Ausgabe.TabIndex = 5
        '
        'tb_AnzahlZeichen
        '
        Me.tb_AnzahlZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_AnzahlZeichen.Location = New System.Drawing.Point(34, 53)
        Me.tb_AnzahlZeichen.Name = "tb_AnzahlZeichen"
        Me.tb_AnzahlZeichen.Size = New System.Drawing.Size(128, 21)
        Me.tb_AnzahlZeichen.TabIndex = 0
        Me.tb_AnzahlZeichen.Text = "20"
        '
        'cb_Sonderzeichen
        '
        Me.cb_Sonderzeichen.AutoSize = True
        Me.cb_Sonderzeichen.Checked = True
        Me.cb_Sonderzeichen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_Sonderzeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_Sonderzeichen.Location = New System.Drawing.Point(34, 143)
        Me.cb_Sonderzeichen.Name = "cb_Sonderzeichen"
        Me.cb_Sonderzeichen.Size = New System.Drawing.Size(175, 19)
        Me.cb_Sonderzeichen.TabIndex = 2
        Me.cb_Sonderzeichen.Text = "Sonderzeichen verwenden:"
        Me.cb_Sonderzeichen.UseVisualStyleBackColor = True
        '
        'tb_Sonderzeichen
        '
        Me.tb_Sonderzeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Sonderzeichen.Location = New System.Drawing.Point(34, 168)
        Me.tb_Sonderzeichen.Name = "tb_Sonderzeichen"
        Me.tb_Sonderzeichen.Size = New System.Drawing.Size(190, 21)
        Me.tb_Sonderzeichen.TabIndex = 3
        Me.tb_Sonderzeichen.Text = "!'§$%&/()=?{[/]}\|<>-#*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Ihr Passwort:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Passwort-Länge:"
        '
        'cb_NurKleinschreibung
        '
        Me.cb_NurKleinschreibung.AutoSize = True
        Me.cb_NurKleinschreibung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_NurKleinschreibung.Location = New System.Drawing.Point(34, 93)
        Me.cb_NurKleinschreibung.Name = "cb_NurKleinschreibung"
        Me.cb_NurKleinschreibung.Size = New System.Drawing.Size(201, 19)
        Me.cb_NurKleinschreibung.TabIndex = 1
        Me.cb_NurKleinschreibung.Text = "Nur Kleinschreibung verwenden"
        Me.cb_NurKleinschreibung.UseVisualStyleBackColor = True
        '
        'pb_Clipboard
        '
        Me.pb_Clipboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Clipboard.ErrorImage = Nothing
        Me.pb_Clipboard.Image = CType(resources.GetObject("pb_Clipboard.Image"), System.Drawing.Image)
        Me.pb_Clipboard.Location = New System.Drawing.Point(311, 134)
        Me.pb_Clipboard.Name = "pb_Clipboard"
        Me.pb_Clipboard.Size = New System.Drawing.Size(20, 28)
        Me.pb_Clipboard.TabIndex = 8
        Me.pb_Clipboard.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_Clipboard, "In Zwischenablage kopieren")
        Me.pb_Clipboard.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "P a s s w o r t - G e n e r a t o r"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Location = New System.Drawing.Point(21, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 3)
        Me.Panel1.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cb_NurZahlen)
        Me.GroupBox1.Controls.Add(Me.tb_AnzahlZeichen)
        Me.GroupBox1.Controls.Add(Me.cb_Sonderzeichen)
        Me.GroupBox1.Controls.Add(Me.tb_Sonderzeichen)
        Me.GroupBox1.Controls.Add(Me.cb_NurKleinschreibung)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(21, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 218)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1.) Einstellungen setzen"
        '
        'cb_NurZahlen
        '
        Me.cb_NurZahlen.AutoSize = True
        Me.cb_NurZahlen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_NurZahlen.Location = New System.Drawing.Point(34, 118)
        Me.cb_NurZahlen.Name = "cb_NurZahlen"
        Me.cb_NurZahlen.Size = New System.Drawing.Size(150, 19)
        Me.cb_NurZahlen.TabIndex = 17
        Me.cb_NurZahlen.Text = "Nur Zahlen verwenden"
        Me.cb_NurZahlen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tb_Ausgabe)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.b_Start)
        Me.GroupBox2.Controls.Add(Me.pb_Clipboard)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(308, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(367, 218)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2.) Passwort generieren"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'tb_Hinweis
        '
        Me.tb_Hinweis.BackColor = System.Drawing.SystemColors.Menu
        Me.tb_Hinweis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Hinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Hinweis.ForeColor = System.Drawing.Color.Red
        Me.tb_Hinweis.Location = New System.Drawing.Point(10, 309)
        Me.tb_Hinweis.Multiline = True
        Me.tb_Hinweis.Name = "tb_Hinweis"
        Me.tb_Hinweis.Size = New System.Drawing.Size(665, 38)
        Me.tb_Hinweis.TabIndex = 15
        Me.tb_Hinweis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb_Hinweis.Visible = False
        '
        'pb_Logo
        '
        Me.pb_Logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Logo.Image = Global.Passwort_Generator.My.Resources.Resources.ellazo_itservice_logo
        Me.pb_Logo.Location = New System.Drawing.Point(543, 2)
        Me.pb_Logo.Name = "pb_Logo"
        Me.pb_Logo.Size = New System.Drawing.Size(153, 59)
        Me.pb_Logo.TabIndex = 9
        Me.pb_Logo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_Logo, "www.softwarehaus.example")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(-3, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(710, 65)
        Me.Panel2.TabIndex = 16
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Orange
        Me.PictureBox1.Location = New System.Drawing.Point(0, 63)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(700, 2)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 338)
        Me.Controls.Add(Me.pb_Logo)
        Me.Controls.Add(Me.tb_Hinweis)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passwort-Generator von softwarehaus.example"
        CType(Me.pb_Clipboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pb_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_Start As System.Windows.Forms.Button
    Friend WithEvents tb_Ausgabe As System.Windows.Forms.TextBox
    Friend WithEvents tb_AnzahlZeichen As System.Windows.Forms.TextBox
    Friend WithEvents cb_Sonderzeichen As System.Windows.Forms.CheckBox
    Friend WithEvents tb_Sonderzeichen As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cb_NurKleinschreibung As System.Windows.Forms.CheckBox
    Friend WithEvents pb_Clipboard As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tb_Hinweis As System.Windows.Forms.TextBox
    Friend WithEvents cb_NurZahlen As System.Windows.Forms.CheckBox
    Friend WithEvents pb_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
