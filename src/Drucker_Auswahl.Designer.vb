<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Drucker_Auswahl
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmb_A0_Drucker = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb_A1_Drucker = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb_A2_Drucker = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmb_A3_Drucker = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmb_A4_Drucker = New System.Windows.Forms.ComboBox
        Me.cb_Auswahl_Speichern = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmb_PDF_Drucker = New System.Windows.Forms.ComboBox
        Me.Tab_AW = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.rot_A0_Format_quer = New System.Windows.Forms.RadioButton
        Me.rot_A0_Format_hoch = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rot_Modell_A0 = New System.Windows.Forms.RadioButton
        Me.rot_Faktor_A0 = New System.Windows.Forms.RadioButton
        Me.num_Faktor_A0 = New System.Windows.Forms.NumericUpDown
        Me.rot_BE_A0 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rot_A1_Format_quer = New System.Windows.Forms.RadioButton
        Me.rot_A1_Format_hoch = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rot_Modell_A1 = New System.Windows.Forms.RadioButton
        Me.rot_Faktor_A1 = New System.Windows.Forms.RadioButton
        Me.num_Faktor_A1 = New System.Windows.Forms.NumericUpDown
        Me.rot_BE_A1 = New System.Windows.Forms.RadioButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rot_A2_Format_quer = New System.Windows.Forms.RadioButton
        Me.rot_A2_Format_hoch = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.rot_Modell_A2 = New System.Windows.Forms.RadioButton
        Me.rot_Faktor_A2 = New System.Windows.Forms.RadioButton
        Me.num_Faktor_A2 = New System.Windows.Forms.NumericUpDown
        Me.rot_BE_A2 = New System.Windows.Forms.RadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.rot_A3_Format_quer = New System.Windows.Forms.RadioButton
        Me.rot_A3_Format_hoch = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.rot_Modell_A3 = New System.Windows.Forms.RadioButton
        Me.rot_Faktor_A3 = New System.Windows.Forms.RadioButton
        Me.num_Faktor_A3 = New System.Windows.Forms.NumericUpDown
        Me.rot_BE_A3 = New System.Windows.Forms.RadioButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rot_A4_Format_quer = New System.Windows.Forms.RadioButton
        Me.rot_A4_Format_hoch = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rot_Modell_A4 = New System.Windows.Forms.RadioButton
        Me.rot_Faktor_A4 = New System.Windows.Forms.RadioButton
        Me.num_Faktor_A4 = New System.Windows.Forms.NumericUpDown
        Me.rot_BE_A4 = New System.Windows.Forms.RadioButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.cmb_Angepasste_Konfiguration = New System.Windows.Forms.Button
        Me.Tab_AW.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.num_Faktor_A0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.num_Faktor_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.num_Faktor_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.num_Faktor_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.num_Faktor_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmb_A0_Drucker
        '
        Me.cmb_A0_Drucker.FormattingEnabled = True
        Me.cmb_A0_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_A0_Drucker.Name = "cmb_A0_Drucker"
        Me.cmb_A0_Drucker.Size = New System.Drawing.Size(395, 21)
        Me.cmb_A0_Drucker.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Drucker:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Drucker:"
        '
        'cmb_A1_Drucker
        '
        Me.cmb_A1_Drucker.FormattingEnabled = True
        Me.cmb_A1_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_A1_Drucker.Name = "cmb_A1_Drucker"
        Me.cmb_A1_Drucker.Size = New System.Drawing.Size(178, 21)
        Me.cmb_A1_Drucker.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Drucker:"
        '
        'cmb_A2_Drucker
        '
        Me.cmb_A2_Drucker.FormattingEnabled = True
        Me.cmb_A2_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_A2_Drucker.Name = "cmb_A2_Drucker"
        Me.cmb_A2_Drucker.Size = New System.Drawing.Size(178, 21)
        Me.cmb_A2_Drucker.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Drucker:"
        '
        'cmb_A3_Drucker
        '
        Me.cmb_A3_Drucker.FormattingEnabled = True
        Me.cmb_A3_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_A3_Drucker.Name = "cmb_A3_Drucker"
        Me.cmb_A3_Drucker.Size = New System.Drawing.Size(178, 21)
        Me.cmb_A3_Drucker.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Drucker:"
        '
        'cmb_A4_Drucker
        '
        Me.cmb_A4_Drucker.FormattingEnabled = True
        Me.cmb_A4_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_A4_Drucker.Name = "cmb_A4_Drucker"
        Me.cmb_A4_Drucker.Size = New System.Drawing.Size(178, 21)
        Me.cmb_A4_Drucker.TabIndex = 8
        '
        'cb_Auswahl_Speichern
        '
        Me.cb_Auswahl_Speichern.Location = New System.Drawing.Point(285, 239)
        Me.cb_Auswahl_Speichern.Name = "cb_Auswahl_Speichern"
        Me.cb_Auswahl_Speichern.Size = New System.Drawing.Size(141, 49)
        Me.cb_Auswahl_Speichern.TabIndex = 10
        Me.cb_Auswahl_Speichern.Text = "Konfiguration Speichern"
        Me.cb_Auswahl_Speichern.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "PDF Drucker:"
        '
        'cmb_PDF_Drucker
        '
        Me.cmb_PDF_Drucker.FormattingEnabled = True
        Me.cmb_PDF_Drucker.Location = New System.Drawing.Point(9, 31)
        Me.cmb_PDF_Drucker.Name = "cmb_PDF_Drucker"
        Me.cmb_PDF_Drucker.Size = New System.Drawing.Size(178, 21)
        Me.cmb_PDF_Drucker.TabIndex = 11
        '
        'Tab_AW
        '
        Me.Tab_AW.Controls.Add(Me.TabPage1)
        Me.Tab_AW.Controls.Add(Me.TabPage2)
        Me.Tab_AW.Controls.Add(Me.TabPage3)
        Me.Tab_AW.Controls.Add(Me.TabPage4)
        Me.Tab_AW.Controls.Add(Me.TabPage5)
        Me.Tab_AW.Controls.Add(Me.TabPage6)
        Me.Tab_AW.Location = New System.Drawing.Point(12, 12)
        Me.Tab_AW.Name = "Tab_AW"
        Me.Tab_AW.SelectedIndex = 0
        Me.Tab_AW.Size = New System.Drawing.Size(418, 221)
        Me.Tab_AW.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox14)
        Me.TabPage1.Controls.Add(Me.cmb_A0_Drucker)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(410, 195)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "A0 Blatt"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.rot_A0_Format_quer)
        Me.GroupBox14.Controls.Add(Me.rot_A0_Format_hoch)
        Me.GroupBox14.Controls.Add(Me.GroupBox5)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 58)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(395, 131)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A0 Konfigutation"
        '
        'rot_A0_Format_quer
        '
        Me.rot_A0_Format_quer.AutoSize = True
        Me.rot_A0_Format_quer.Location = New System.Drawing.Point(229, 43)
        Me.rot_A0_Format_quer.Name = "rot_A0_Format_quer"
        Me.rot_A0_Format_quer.Size = New System.Drawing.Size(77, 17)
        Me.rot_A0_Format_quer.TabIndex = 19
        Me.rot_A0_Format_quer.TabStop = True
        Me.rot_A0_Format_quer.Text = "Querformat"
        Me.rot_A0_Format_quer.UseVisualStyleBackColor = True
        '
        'rot_A0_Format_hoch
        '
        Me.rot_A0_Format_hoch.AutoSize = True
        Me.rot_A0_Format_hoch.Location = New System.Drawing.Point(229, 19)
        Me.rot_A0_Format_hoch.Name = "rot_A0_Format_hoch"
        Me.rot_A0_Format_hoch.Size = New System.Drawing.Size(80, 17)
        Me.rot_A0_Format_hoch.TabIndex = 18
        Me.rot_A0_Format_hoch.TabStop = True
        Me.rot_A0_Format_hoch.Text = "Hochformat"
        Me.rot_A0_Format_hoch.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rot_Modell_A0)
        Me.GroupBox5.Controls.Add(Me.rot_Faktor_A0)
        Me.GroupBox5.Controls.Add(Me.num_Faktor_A0)
        Me.GroupBox5.Controls.Add(Me.rot_BE_A0)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(148, 92)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Maßstab"
        '
        'rot_Modell_A0
        '
        Me.rot_Modell_A0.AutoSize = True
        Me.rot_Modell_A0.Location = New System.Drawing.Point(16, 19)
        Me.rot_Modell_A0.Name = "rot_Modell_A0"
        Me.rot_Modell_A0.Size = New System.Drawing.Size(74, 17)
        Me.rot_Modell_A0.TabIndex = 14
        Me.rot_Modell_A0.TabStop = True
        Me.rot_Modell_A0.Text = "Modell 1:1"
        Me.rot_Modell_A0.UseVisualStyleBackColor = True
        '
        'rot_Faktor_A0
        '
        Me.rot_Faktor_A0.AutoSize = True
        Me.rot_Faktor_A0.Location = New System.Drawing.Point(16, 65)
        Me.rot_Faktor_A0.Name = "rot_Faktor_A0"
        Me.rot_Faktor_A0.Size = New System.Drawing.Size(55, 17)
        Me.rot_Faktor_A0.TabIndex = 16
        Me.rot_Faktor_A0.TabStop = True
        Me.rot_Faktor_A0.Text = "Faktor"
        Me.rot_Faktor_A0.UseVisualStyleBackColor = True
        '
        'num_Faktor_A0
        '
        Me.num_Faktor_A0.DecimalPlaces = 2
        Me.num_Faktor_A0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.num_Faktor_A0.Location = New System.Drawing.Point(77, 65)
        Me.num_Faktor_A0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_Faktor_A0.Name = "num_Faktor_A0"
        Me.num_Faktor_A0.Size = New System.Drawing.Size(47, 20)
        Me.num_Faktor_A0.TabIndex = 11
        Me.num_Faktor_A0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rot_BE_A0
        '
        Me.rot_BE_A0.AutoSize = True
        Me.rot_BE_A0.Location = New System.Drawing.Point(16, 42)
        Me.rot_BE_A0.Name = "rot_BE_A0"
        Me.rot_BE_A0.Size = New System.Drawing.Size(110, 17)
        Me.rot_BE_A0.TabIndex = 15
        Me.rot_BE_A0.TabStop = True
        Me.rot_BE_A0.Text = "Beste Einpassung"
        Me.rot_BE_A0.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.cmb_A1_Drucker)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(410, 195)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "A1 Blatt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rot_A1_Format_quer)
        Me.GroupBox1.Controls.Add(Me.rot_A1_Format_hoch)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 131)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "A1 Konfigutation"
        '
        'rot_A1_Format_quer
        '
        Me.rot_A1_Format_quer.AutoSize = True
        Me.rot_A1_Format_quer.Location = New System.Drawing.Point(229, 43)
        Me.rot_A1_Format_quer.Name = "rot_A1_Format_quer"
        Me.rot_A1_Format_quer.Size = New System.Drawing.Size(77, 17)
        Me.rot_A1_Format_quer.TabIndex = 21
        Me.rot_A1_Format_quer.TabStop = True
        Me.rot_A1_Format_quer.Text = "Querformat"
        Me.rot_A1_Format_quer.UseVisualStyleBackColor = True
        '
        'rot_A1_Format_hoch
        '
        Me.rot_A1_Format_hoch.AutoSize = True
        Me.rot_A1_Format_hoch.Location = New System.Drawing.Point(229, 19)
        Me.rot_A1_Format_hoch.Name = "rot_A1_Format_hoch"
        Me.rot_A1_Format_hoch.Size = New System.Drawing.Size(80, 17)
        Me.rot_A1_Format_hoch.TabIndex = 20
        Me.rot_A1_Format_hoch.TabStop = True
        Me.rot_A1_Format_hoch.Text = "Hochformat"
        Me.rot_A1_Format_hoch.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rot_Modell_A1)
        Me.GroupBox6.Controls.Add(Me.rot_Faktor_A1)
        Me.GroupBox6.Controls.Add(Me.num_Faktor_A1)
        Me.GroupBox6.Controls.Add(Me.rot_BE_A1)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(148, 92)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Maßstab"
        '
        'rot_Modell_A1
        '
        Me.rot_Modell_A1.AutoSize = True
        Me.rot_Modell_A1.Location = New System.Drawing.Point(16, 19)
        Me.rot_Modell_A1.Name = "rot_Modell_A1"
        Me.rot_Modell_A1.Size = New System.Drawing.Size(74, 17)
        Me.rot_Modell_A1.TabIndex = 14
        Me.rot_Modell_A1.TabStop = True
        Me.rot_Modell_A1.Text = "Modell 1:1"
        Me.rot_Modell_A1.UseVisualStyleBackColor = True
        '
        'rot_Faktor_A1
        '
        Me.rot_Faktor_A1.AutoSize = True
        Me.rot_Faktor_A1.Location = New System.Drawing.Point(16, 65)
        Me.rot_Faktor_A1.Name = "rot_Faktor_A1"
        Me.rot_Faktor_A1.Size = New System.Drawing.Size(55, 17)
        Me.rot_Faktor_A1.TabIndex = 16
        Me.rot_Faktor_A1.TabStop = True
        Me.rot_Faktor_A1.Text = "Faktor"
        Me.rot_Faktor_A1.UseVisualStyleBackColor = True
        '
        'num_Faktor_A1
        '
        Me.num_Faktor_A1.DecimalPlaces = 2
        Me.num_Faktor_A1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.num_Faktor_A1.Location = New System.Drawing.Point(77, 65)
        Me.num_Faktor_A1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_Faktor_A1.Name = "num_Faktor_A1"
        Me.num_Faktor_A1.Size = New System.Drawing.Size(47, 20)
        Me.num_Faktor_A1.TabIndex = 11
        Me.num_Faktor_A1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rot_BE_A1
        '
        Me.rot_BE_A1.AutoSize = True
        Me.rot_BE_A1.Location = New System.Drawing.Point(16, 42)
        Me.rot_BE_A1.Name = "rot_BE_A1"
        Me.rot_BE_A1.Size = New System.Drawing.Size(110, 17)
        Me.rot_BE_A1.TabIndex = 15
        Me.rot_BE_A1.TabStop = True
        Me.rot_BE_A1.Text = "Beste Einpassung"
        Me.rot_BE_A1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.cmb_A2_Drucker)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(410, 195)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "A2 Blatt"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rot_A2_Format_quer)
        Me.GroupBox2.Controls.Add(Me.rot_A2_Format_hoch)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(395, 131)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "A2 Konfigutation"
        '
        'rot_A2_Format_quer
        '
        Me.rot_A2_Format_quer.AutoSize = True
        Me.rot_A2_Format_quer.Location = New System.Drawing.Point(229, 43)
        Me.rot_A2_Format_quer.Name = "rot_A2_Format_quer"
        Me.rot_A2_Format_quer.Size = New System.Drawing.Size(77, 17)
        Me.rot_A2_Format_quer.TabIndex = 24
        Me.rot_A2_Format_quer.TabStop = True
        Me.rot_A2_Format_quer.Text = "Querformat"
        Me.rot_A2_Format_quer.UseVisualStyleBackColor = True
        '
        'rot_A2_Format_hoch
        '
        Me.rot_A2_Format_hoch.AutoSize = True
        Me.rot_A2_Format_hoch.Location = New System.Drawing.Point(229, 19)
        Me.rot_A2_Format_hoch.Name = "rot_A2_Format_hoch"
        Me.rot_A2_Format_hoch.Size = New System.Drawing.Size(80, 17)
        Me.rot_A2_Format_hoch.TabIndex = 23
        Me.rot_A2_Format_hoch.TabStop = True
        Me.rot_A2_Format_hoch.Text = "Hochformat"
        Me.rot_A2_Format_hoch.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rot_Modell_A2)
        Me.GroupBox7.Controls.Add(Me.rot_Faktor_A2)
        Me.GroupBox7.Controls.Add(Me.num_Faktor_A2)
        Me.GroupBox7.Controls.Add(Me.rot_BE_A2)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(148, 92)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Maßstab"
        '
        'rot_Modell_A2
        '
        Me.rot_Modell_A2.AutoSize = True
        Me.rot_Modell_A2.Location = New System.Drawing.Point(16, 19)
        Me.rot_Modell_A2.Name = "rot_Modell_A2"
        Me.rot_Modell_A2.Size = New System.Drawing.Size(74, 17)
        Me.rot_Modell_A2.TabIndex = 14
        Me.rot_Modell_A2.TabStop = True
        Me.rot_Modell_A2.Text = "Modell 1:1"
        Me.rot_Modell_A2.UseVisualStyleBackColor = True
        '
        'rot_Faktor_A2
        '
        Me.rot_Faktor_A2.AutoSize = True
        Me.rot_Faktor_A2.Location = New System.Drawing.Point(16, 65)
        Me.rot_Faktor_A2.Name = "rot_Faktor_A2"
        Me.rot_Faktor_A2.Size = New System.Drawing.Size(55, 17)
        Me.rot_Faktor_A2.TabIndex = 16
        Me.rot_Faktor_A2.TabStop = True
        Me.rot_Faktor_A2.Text = "Faktor"
        Me.rot_Faktor_A2.UseVisualStyleBackColor = True
        '
        'num_Faktor_A2
        '
        Me.num_Faktor_A2.DecimalPlaces = 2
        Me.num_Faktor_A2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.num_Faktor_A2.Location = New System.Drawing.Point(77, 65)
        Me.num_Faktor_A2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_Faktor_A2.Name = "num_Faktor_A2"
        Me.num_Faktor_A2.Size = New System.Drawing.Size(47, 20)
        Me.num_Faktor_A2.TabIndex = 11
        Me.num_Faktor_A2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rot_BE_A2
        '
        Me.rot_BE_A2.AutoSize = True
        Me.rot_BE_A2.Location = New System.Drawing.Point(16, 42)
        Me.rot_BE_A2.Name = "rot_BE_A2"
        Me.rot_BE_A2.Size = New System.Drawing.Size(110, 17)
        Me.rot_BE_A2.TabIndex = 15
        Me.rot_BE_A2.TabStop = True
        Me.rot_BE_A2.Text = "Beste Einpassung"
        Me.rot_BE_A2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.cmb_A3_Drucker)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(410, 195)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "A3 Blatt"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rot_A3_Format_quer)
        Me.GroupBox8.Controls.Add(Me.rot_A3_Format_hoch)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 58)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(395, 131)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "A3 Konfigutation"
        '
        'rot_A3_Format_quer
        '
        Me.rot_A3_Format_quer.AutoSize = True
        Me.rot_A3_Format_quer.Location = New System.Drawing.Point(229, 43)
        Me.rot_A3_Format_quer.Name = "rot_A3_Format_quer"
        Me.rot_A3_Format_quer.Size = New System.Drawing.Size(77, 17)
        Me.rot_A3_Format_quer.TabIndex = 24
        Me.rot_A3_Format_quer.TabStop = True
        Me.rot_A3_Format_quer.Text = "Querformat"
        Me.rot_A3_Format_quer.UseVisualStyleBackColor = True
        '
        'rot_A3_Format_hoch
        '
        Me.rot_A3_Format_hoch.AutoSize = True
        Me.rot_A3_Format_hoch.Location = New System.Drawing.Point(229, 19)
        Me.rot_A3_Format_hoch.Name = "rot_A3_Format_hoch"
        Me.rot_A3_Format_hoch.Size = New System.Drawing.Size(80, 17)
        Me.rot_A3_Format_hoch.TabIndex = 23
        Me.rot_A3_Format_hoch.TabStop = True
        Me.rot_A3_Format_hoch.Text = "Hochformat"
        Me.rot_A3_Format_hoch.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rot_Modell_A3)
        Me.GroupBox9.Controls.Add(Me.rot_Faktor_A3)
        Me.GroupBox9.Controls.Add(Me.num_Faktor_A3)
        Me.GroupBox9.Controls.Add(Me.rot_BE_A3)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(148, 92)
        Me.GroupBox9.TabIndex = 22
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Maßstab"
        '
        'rot_Modell_A3
        '
        Me.rot_Modell_A3.AutoSize = True
        Me.rot_Modell_A3.Location = New System.Drawing.Point(16, 19)
        Me.rot_Modell_A3.Name = "rot_Modell_A3"
        Me.rot_Modell_A3.Size = New System.Drawing.Size(74, 17)
        Me.rot_Modell_A3.TabIndex = 14
        Me.rot_Modell_A3.TabStop = True
        Me.rot_Modell_A3.Text = "Modell 1:1"
        Me.rot_Modell_A3.UseVisualStyleBackColor = True
        '
        'rot_Faktor_A3
        '
        Me.rot_Faktor_A3.AutoSize = True
        Me.rot_Faktor_A3.Location = New System.Drawing.Point(16, 65)
        Me.rot_Faktor_A3.Name = "rot_Faktor_A3"
        Me.rot_Faktor_A3.Size = New System.Drawing.Size(55, 17)
        Me.rot_Faktor_A3.TabIndex = 16
        Me.rot_Faktor_A3.TabStop = True
        Me.rot_Faktor_A3.Text = "Faktor"
        Me.rot_Faktor_A3.UseVisualStyleBackColor = True
        '
        'num_Faktor_A3
        '
        Me.num_Faktor_A3.DecimalPlaces = 2
        Me.num_Faktor_A3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.num_Faktor_A3.Location = New System.Drawing.Point(77, 65)
        Me.num_Faktor_A3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_Faktor_A3.Name = "num_Faktor_A3"
        Me.num_Faktor_A3.Size = New System.Drawing.Size(47, 20)
        Me.num_Faktor_A3.TabIndex = 11
        Me.num_Faktor_A3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rot_BE_A3
        '
        Me.rot_BE_A3.AutoSize = True
        Me.rot_BE_A3.Location = New System.Drawing.Point(16, 42)
        Me.rot_BE_A3.Name = "rot_BE_A3"
        Me.rot_BE_A3.Size = New System.Drawing.Size(110, 17)
        Me.rot_BE_A3.TabIndex = 15
        Me.rot_BE_A3.TabStop = True
        Me.rot_BE_A3.Text = "Beste Einpassung"
        Me.rot_BE_A3.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.cmb_A4_Drucker)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(410, 195)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "A4 Blatt"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rot_A4_Format_quer)
        Me.GroupBox3.Controls.Add(Me.rot_A4_Format_hoch)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 58)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(395, 131)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "A4 Konfigutation"
        '
        'rot_A4_Format_quer
        '
        Me.rot_A4_Format_quer.AutoSize = True
        Me.rot_A4_Format_quer.Location = New System.Drawing.Point(229, 43)
        Me.rot_A4_Format_quer.Name = "rot_A4_Format_quer"
        Me.rot_A4_Format_quer.Size = New System.Drawing.Size(77, 17)
        Me.rot_A4_Format_quer.TabIndex = 24
        Me.rot_A4_Format_quer.TabStop = True
        Me.rot_A4_Format_quer.Text = "Querformat"
        Me.rot_A4_Format_quer.UseVisualStyleBackColor = True
        '
        'rot_A4_Format_hoch
        '
        Me.rot_A4_Format_hoch.AutoSize = True
        Me.rot_A4_Format_hoch.Location = New System.Drawing.Point(229, 19)
        Me.rot_A4_Format_hoch.Name = "rot_A4_Format_hoch"
        Me.rot_A4_Format_hoch.Size = New System.Drawing.Size(80, 17)
        Me.rot_A4_Format_hoch.TabIndex = 23
        Me.rot_A4_Format_hoch.TabStop = True
        Me.rot_A4_Format_hoch.Text = "Hochformat"
        Me.rot_A4_Format_hoch.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rot_Modell_A4)
        Me.GroupBox4.Controls.Add(Me.rot_Faktor_A4)
        Me.GroupBox4.Controls.Add(Me.num_Faktor_A4)
        Me.GroupBox4.Controls.Add(Me.rot_BE_A4)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(148, 92)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Maßstab"
        '
        'rot_Modell_A4
        '
        Me.rot_Modell_A4.AutoSize = True
        Me.rot_Modell_A4.Location = New System.Drawing.Point(16, 19)
        Me.rot_Modell_A4.Name = "rot_Modell_A4"
        Me.rot_Modell_A4.Size = New System.Drawing.Size(74, 17)
        Me.rot_Modell_A4.TabIndex = 14
        Me.rot_Modell_A4.TabStop = True
        Me.rot_Modell_A4.Text = "Modell 1:1"
        Me.rot_Modell_A4.UseVisualStyleBackColor = True
        '
        'rot_Faktor_A4
        '
        Me.rot_Faktor_A4.AutoSize = True
        Me.rot_Faktor_A4.Location = New System.Drawing.Point(16, 65)
        Me.rot_Faktor_A4.Name = "rot_Faktor_A4"
        Me.rot_Faktor_A4.Size = New System.Drawing.Size(55, 17)
        Me.rot_Faktor_A4.TabIndex = 16
        Me.rot_Faktor_A4.TabStop = True
        Me.rot_Faktor_A4.Text = "Faktor"
        Me.rot_Faktor_A4.UseVisualStyleBackColor = True
        '
        'num_Faktor_A4
        '
        Me.num_Faktor_A4.DecimalPlaces = 2
        Me.num_Faktor_A4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.num_Faktor_A4.Location = New System.Drawing.Point(77, 65)
        Me.num_Faktor_A4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_Faktor_A4.Name = "num_Faktor_A4"
        Me.num_Faktor_A4.Size = New System.Drawing.Size(47, 20)
        Me.num_Faktor_A4.TabIndex = 11
        Me.num_Faktor_A4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rot_BE_A4
        '
        Me.rot_BE_A4.AutoSize = True
        Me.rot_BE_A4.Location = New System.Drawing.Point(16, 42)
        Me.rot_BE_A4.Name = "rot_BE_A4"
        Me.rot_BE_A4.Size = New System.Drawing.Size(110, 17)
        Me.rot_BE_A4.TabIndex = 15
        Me.rot_BE_A4.TabStop = True
        Me.rot_BE_A4.Text = "Beste Einpassung"
        Me.rot_BE_A4.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.cmb_PDF_Drucker)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(410, 195)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "PDF Drucker"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown4.Location = New System.Drawing.Point(46, 65)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(47, 20)
        Me.NumericUpDown4.TabIndex = 11
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(217, 42)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox13.TabIndex = 3
        Me.CheckBox13.Text = "Querformat"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(217, 19)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox14.TabIndex = 2
        Me.CheckBox14.Text = "Hochformat"
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Faktor"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox15.TabIndex = 13
        Me.CheckBox15.Text = "Modell 1:1"
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox16.TabIndex = 1
        Me.CheckBox16.Text = "Beste Einpassung"
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'cmb_Angepasste_Konfiguration
        '
        Me.cmb_Angepasste_Konfiguration.Location = New System.Drawing.Point(12, 239)
        Me.cmb_Angepasste_Konfiguration.Name = "cmb_Angepasste_Konfiguration"
        Me.cmb_Angepasste_Konfiguration.Size = New System.Drawing.Size(191, 49)
        Me.cmb_Angepasste_Konfiguration.TabIndex = 15
        Me.cmb_Angepasste_Konfiguration.Text = "Konfiguration ""Auf Blatt einpassen"" Starten"
        Me.cmb_Angepasste_Konfiguration.UseVisualStyleBackColor = True
        '
        'Drucker_Auswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 302)
        Me.Controls.Add(Me.cmb_Angepasste_Konfiguration)
        Me.Controls.Add(Me.Tab_AW)
        Me.Controls.Add(Me.cb_Auswahl_Speichern)
        Me.Name = "Drucker_Auswahl"
        Me.Text = "Konfiguration"
        Me.Tab_AW.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.num_Faktor_A0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.num_Faktor_A1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.num_Faktor_A2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.num_Faktor_A3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.num_Faktor_A4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmb_A0_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb_A1_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_A2_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmb_A3_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmb_A4_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents cb_Auswahl_Speichern As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmb_PDF_Drucker As System.Windows.Forms.ComboBox
    Friend WithEvents Tab_AW As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents num_Faktor_A0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents rot_BE_A0 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Modell_A0 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Faktor_A0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_A0_Format_quer As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A0_Format_hoch As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A1_Format_quer As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A1_Format_hoch As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_Modell_A1 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Faktor_A1 As System.Windows.Forms.RadioButton
    Friend WithEvents num_Faktor_A1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rot_BE_A1 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A2_Format_quer As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A2_Format_hoch As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_Modell_A2 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Faktor_A2 As System.Windows.Forms.RadioButton
    Friend WithEvents num_Faktor_A2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rot_BE_A2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_A3_Format_quer As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A3_Format_hoch As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_Modell_A3 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Faktor_A3 As System.Windows.Forms.RadioButton
    Friend WithEvents num_Faktor_A3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rot_BE_A3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_A4_Format_quer As System.Windows.Forms.RadioButton
    Friend WithEvents rot_A4_Format_hoch As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rot_Modell_A4 As System.Windows.Forms.RadioButton
    Friend WithEvents rot_Faktor_A4 As System.Windows.Forms.RadioButton
    Friend WithEvents num_Faktor_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rot_BE_A4 As System.Windows.Forms.RadioButton
    Friend WithEvents cmb_Angepasste_Konfiguration As System.Windows.Forms.Button
End Class
