<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Konfiguration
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
    'Das Bearbeiten im Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.nud_Faktor_A0_A1 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.chb_BE_A0_A1 = New System.Windows.Forms.CheckBox
        Me.chb_A0_A1_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A0_A1_Format_hoch = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.nud_Faktor_A0_A2 = New System.Windows.Forms.NumericUpDown
        Me.chb_A0_A2_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A0_A2_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A0_A2 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.nud_Faktor_A1_A2 = New System.Windows.Forms.NumericUpDown
        Me.chb_A1_A2_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A1_A2_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A1_A2 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.nud_Faktor_A1_A3 = New System.Windows.Forms.NumericUpDown
        Me.chb_A1_A3_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A1_A3_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A1_A3 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.nud_Faktor_A2_A3 = New System.Windows.Forms.NumericUpDown
        Me.chb_A2_A3_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A2_A3_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A2_A3 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.nud_Faktor_A0_A3 = New System.Windows.Forms.NumericUpDown
        Me.chb_A0_A3_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A0_A3_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A0_A3 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.nud_Faktor_A3_A4 = New System.Windows.Forms.NumericUpDown
        Me.chb_A3_A4_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A3_A4_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A3_A4 = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.nud_Faktor_A1_A4 = New System.Windows.Forms.NumericUpDown
        Me.chb_A1_A4_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A1_A4_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A1_A4 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.nud_Faktor_A0_A4 = New System.Windows.Forms.NumericUpDown
        Me.chb_A0_A4_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A0_A4_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A0_A4 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.nud_Faktor_A2_A4 = New System.Windows.Forms.NumericUpDown
        Me.chb_A2_A4_Format_quer = New System.Windows.Forms.CheckBox
        Me.chb_A2_A4_Format_hoch = New System.Windows.Forms.CheckBox
        Me.chb_BE_A2_A4 = New System.Windows.Forms.CheckBox
        Me.cb_Konfiguration_Speichern = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.nud_Faktor_A0_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nud_Faktor_A0_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nud_Faktor_A1_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.nud_Faktor_A1_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.nud_Faktor_A2_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.nud_Faktor_A0_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.nud_Faktor_A3_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.nud_Faktor_A1_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.nud_Faktor_A0_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.nud_Faktor_A2_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 107)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auf A1 Einpassen"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.nud_Faktor_A0_A1)
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Controls.Add(Me.chb_BE_A0_A1)
        Me.GroupBox14.Controls.Add(Me.chb_A0_A1_Format_quer)
        Me.GroupBox14.Controls.Add(Me.chb_A0_A1_Format_hoch)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A0 Konfigutation"
        '
        'nud_Faktor_A0_A1
        '
        Me.nud_Faktor_A0_A1.DecimalPlaces = 2
        Me.nud_Faktor_A0_A1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A0_A1.Location = New System.Drawing.Point(6, 44)
        Me.nud_Faktor_A0_A1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A0_A1.Name = "nud_Faktor_A0_A1"
        Me.nud_Faktor_A0_A1.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A0_A1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Faktor"
        '
        'chb_BE_A0_A1
        '
        Me.chb_BE_A0_A1.AutoSize = True
        Me.chb_BE_A0_A1.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A0_A1.Name = "chb_BE_A0_A1"
        Me.chb_BE_A0_A1.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A0_A1.TabIndex = 1
        Me.chb_BE_A0_A1.Text = "Beste Einpassung"
        Me.chb_BE_A0_A1.UseVisualStyleBackColor = False
        '
        'chb_A0_A1_Format_quer
        '
        Me.chb_A0_A1_Format_quer.AutoSize = True
        Me.chb_A0_A1_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A0_A1_Format_quer.Name = "chb_A0_A1_Format_quer"
        Me.chb_A0_A1_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A0_A1_Format_quer.TabIndex = 3
        Me.chb_A0_A1_Format_quer.Text = "Querformat"
        Me.chb_A0_A1_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A0_A1_Format_hoch
        '
        Me.chb_A0_A1_Format_hoch.AutoSize = True
        Me.chb_A0_A1_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A0_A1_Format_hoch.Name = "chb_A0_A1_Format_hoch"
        Me.chb_A0_A1_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A0_A1_Format_hoch.TabIndex = 2
        Me.chb_A0_A1_Format_hoch.Text = "Hochformat"
        Me.chb_A0_A1_Format_hoch.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 107)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Auf A2 Einpassen"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.nud_Faktor_A0_A2)
        Me.GroupBox6.Controls.Add(Me.chb_A0_A2_Format_quer)
        Me.GroupBox6.Controls.Add(Me.chb_A0_A2_Format_hoch)
        Me.GroupBox6.Controls.Add(Me.chb_BE_A0_A2)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "A0 Konfigutation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Faktor"
        '
        'nud_Faktor_A0_A2
        '
        Me.nud_Faktor_A0_A2.DecimalPlaces = 2
        Me.nud_Faktor_A0_A2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A0_A2.Location = New System.Drawing.Point(6, 39)
        Me.nud_Faktor_A0_A2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A0_A2.Name = "nud_Faktor_A0_A2"
        Me.nud_Faktor_A0_A2.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A0_A2.TabIndex = 11
        '
        'chb_A0_A2_Format_quer
        '
        Me.chb_A0_A2_Format_quer.AutoSize = True
        Me.chb_A0_A2_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A0_A2_Format_quer.Name = "chb_A0_A2_Format_quer"
        Me.chb_A0_A2_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A0_A2_Format_quer.TabIndex = 3
        Me.chb_A0_A2_Format_quer.Text = "Querformat"
        Me.chb_A0_A2_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A0_A2_Format_hoch
        '
        Me.chb_A0_A2_Format_hoch.AutoSize = True
        Me.chb_A0_A2_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A0_A2_Format_hoch.Name = "chb_A0_A2_Format_hoch"
        Me.chb_A0_A2_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A0_A2_Format_hoch.TabIndex = 2
        Me.chb_A0_A2_Format_hoch.Text = "Hochformat"
        Me.chb_A0_A2_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A0_A2
        '
        Me.chb_BE_A0_A2.AutoSize = True
        Me.chb_BE_A0_A2.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A0_A2.Name = "chb_BE_A0_A2"
        Me.chb_BE_A0_A2.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A0_A2.TabIndex = 1
        Me.chb_BE_A0_A2.Text = "Beste Einpassung"
        Me.chb_BE_A0_A2.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.nud_Faktor_A1_A2)
        Me.GroupBox5.Controls.Add(Me.chb_A1_A2_Format_quer)
        Me.GroupBox5.Controls.Add(Me.chb_A1_A2_Format_hoch)
        Me.GroupBox5.Controls.Add(Me.chb_BE_A1_A2)
        Me.GroupBox5.Location = New System.Drawing.Point(218, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "A1 Konfigutation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Faktor"
        '
        'nud_Faktor_A1_A2
        '
        Me.nud_Faktor_A1_A2.DecimalPlaces = 2
        Me.nud_Faktor_A1_A2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A1_A2.Location = New System.Drawing.Point(8, 39)
        Me.nud_Faktor_A1_A2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A1_A2.Name = "nud_Faktor_A1_A2"
        Me.nud_Faktor_A1_A2.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A1_A2.TabIndex = 11
        '
        'chb_A1_A2_Format_quer
        '
        Me.chb_A1_A2_Format_quer.AutoSize = True
        Me.chb_A1_A2_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A1_A2_Format_quer.Name = "chb_A1_A2_Format_quer"
        Me.chb_A1_A2_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A1_A2_Format_quer.TabIndex = 3
        Me.chb_A1_A2_Format_quer.Text = "Querformat"
        Me.chb_A1_A2_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A1_A2_Format_hoch
        '
        Me.chb_A1_A2_Format_hoch.AutoSize = True
        Me.chb_A1_A2_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A1_A2_Format_hoch.Name = "chb_A1_A2_Format_hoch"
        Me.chb_A1_A2_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A1_A2_Format_hoch.TabIndex = 2
        Me.chb_A1_A2_Format_hoch.Text = "Hochformat"
        Me.chb_A1_A2_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A1_A2
        '
        Me.chb_BE_A1_A2.AutoSize = True
        Me.chb_BE_A1_A2.Location = New System.Drawing.Point(8, 19)
        Me.chb_BE_A1_A2.Name = "chb_BE_A1_A2"
        Me.chb_BE_A1_A2.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A1_A2.TabIndex = 1
        Me.chb_BE_A1_A2.Text = "Beste Einpassung"
        Me.chb_BE_A1_A2.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox9)
        Me.GroupBox3.Controls.Add(Me.GroupBox8)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 238)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(434, 185)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Auf A3 Einpassen"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.nud_Faktor_A1_A3)
        Me.GroupBox9.Controls.Add(Me.chb_A1_A3_Format_quer)
        Me.GroupBox9.Controls.Add(Me.chb_A1_A3_Format_hoch)
        Me.GroupBox9.Controls.Add(Me.chb_BE_A1_A3)
        Me.GroupBox9.Location = New System.Drawing.Point(219, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox9.TabIndex = 14
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "A1 Konfigutation"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(61, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Faktor"
        '
        'nud_Faktor_A1_A3
        '
        Me.nud_Faktor_A1_A3.DecimalPlaces = 2
        Me.nud_Faktor_A1_A3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A1_A3.Location = New System.Drawing.Point(8, 39)
        Me.nud_Faktor_A1_A3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A1_A3.Name = "nud_Faktor_A1_A3"
        Me.nud_Faktor_A1_A3.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A1_A3.TabIndex = 11
        '
        'chb_A1_A3_Format_quer
        '
        Me.chb_A1_A3_Format_quer.AutoSize = True
        Me.chb_A1_A3_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A1_A3_Format_quer.Name = "chb_A1_A3_Format_quer"
        Me.chb_A1_A3_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A1_A3_Format_quer.TabIndex = 3
        Me.chb_A1_A3_Format_quer.Text = "Querformat"
        Me.chb_A1_A3_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A1_A3_Format_hoch
        '
        Me.chb_A1_A3_Format_hoch.AutoSize = True
        Me.chb_A1_A3_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A1_A3_Format_hoch.Name = "chb_A1_A3_Format_hoch"
        Me.chb_A1_A3_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A1_A3_Format_hoch.TabIndex = 2
        Me.chb_A1_A3_Format_hoch.Text = "Hochformat"
        Me.chb_A1_A3_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A1_A3
        '
        Me.chb_BE_A1_A3.AutoSize = True
        Me.chb_BE_A1_A3.Location = New System.Drawing.Point(8, 19)
        Me.chb_BE_A1_A3.Name = "chb_BE_A1_A3"
        Me.chb_BE_A1_A3.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A1_A3.TabIndex = 1
        Me.chb_BE_A1_A3.Text = "Beste Einpassung"
        Me.chb_BE_A1_A3.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.nud_Faktor_A2_A3)
        Me.GroupBox8.Controls.Add(Me.chb_A2_A3_Format_quer)
        Me.GroupBox8.Controls.Add(Me.chb_A2_A3_Format_hoch)
        Me.GroupBox8.Controls.Add(Me.chb_BE_A2_A3)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 100)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(206, 75)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "A2 Konfigutation"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(61, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Faktor"
        '
        'nud_Faktor_A2_A3
        '
        Me.nud_Faktor_A2_A3.DecimalPlaces = 2
        Me.nud_Faktor_A2_A3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A2_A3.Location = New System.Drawing.Point(6, 39)
        Me.nud_Faktor_A2_A3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A2_A3.Name = "nud_Faktor_A2_A3"
        Me.nud_Faktor_A2_A3.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A2_A3.TabIndex = 11
        '
        'chb_A2_A3_Format_quer
        '
        Me.chb_A2_A3_Format_quer.AutoSize = True
        Me.chb_A2_A3_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A2_A3_Format_quer.Name = "chb_A2_A3_Format_quer"
        Me.chb_A2_A3_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A2_A3_Format_quer.TabIndex = 3
        Me.chb_A2_A3_Format_quer.Text = "Querformat"
        Me.chb_A2_A3_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A2_A3_Format_hoch
        '
        Me.chb_A2_A3_Format_hoch.AutoSize = True
        Me.chb_A2_A3_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A2_A3_Format_hoch.Name = "chb_A2_A3_Format_hoch"
        Me.chb_A2_A3_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A2_A3_Format_hoch.TabIndex = 2
        Me.chb_A2_A3_Format_hoch.Text = "Hochformat"
        Me.chb_A2_A3_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A2_A3
        '
        Me.chb_BE_A2_A3.AutoSize = True
        Me.chb_BE_A2_A3.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A2_A3.Name = "chb_BE_A2_A3"
        Me.chb_BE_A2_A3.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A2_A3.TabIndex = 1
        Me.chb_BE_A2_A3.Text = "Beste Einpassung"
        Me.chb_BE_A2_A3.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.nud_Faktor_A0_A3)
        Me.GroupBox7.Controls.Add(Me.chb_A0_A3_Format_quer)
        Me.GroupBox7.Controls.Add(Me.chb_A0_A3_Format_hoch)
        Me.GroupBox7.Controls.Add(Me.chb_BE_A0_A3)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "A0 Konfigutation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Faktor"
        '
        'nud_Faktor_A0_A3
        '
        Me.nud_Faktor_A0_A3.DecimalPlaces = 2
        Me.nud_Faktor_A0_A3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A0_A3.Location = New System.Drawing.Point(6, 39)
        Me.nud_Faktor_A0_A3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A0_A3.Name = "nud_Faktor_A0_A3"
        Me.nud_Faktor_A0_A3.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A0_A3.TabIndex = 11
        '
        'chb_A0_A3_Format_quer
        '
        Me.chb_A0_A3_Format_quer.AutoSize = True
        Me.chb_A0_A3_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A0_A3_Format_quer.Name = "chb_A0_A3_Format_quer"
        Me.chb_A0_A3_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A0_A3_Format_quer.TabIndex = 3
        Me.chb_A0_A3_Format_quer.Text = "Querformat"
        Me.chb_A0_A3_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A0_A3_Format_hoch
        '
        Me.chb_A0_A3_Format_hoch.AutoSize = True
        Me.chb_A0_A3_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A0_A3_Format_hoch.Name = "chb_A0_A3_Format_hoch"
        Me.chb_A0_A3_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A0_A3_Format_hoch.TabIndex = 2
        Me.chb_A0_A3_Format_hoch.Text = "Hochformat"
        Me.chb_A0_A3_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A0_A3
        '
        Me.chb_BE_A0_A3.AutoSize = True
        Me.chb_BE_A0_A3.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A0_A3.Name = "chb_BE_A0_A3"
        Me.chb_BE_A0_A3.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A0_A3.TabIndex = 1
        Me.chb_BE_A0_A3.Text = "Beste Einpassung"
        Me.chb_BE_A0_A3.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox13)
        Me.GroupBox4.Controls.Add(Me.GroupBox10)
        Me.GroupBox4.Controls.Add(Me.GroupBox12)
        Me.GroupBox4.Controls.Add(Me.GroupBox11)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 429)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(433, 196)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Auf A4 Einpassen"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.nud_Faktor_A3_A4)
        Me.GroupBox13.Controls.Add(Me.chb_A3_A4_Format_quer)
        Me.GroupBox13.Controls.Add(Me.chb_A3_A4_Format_hoch)
        Me.GroupBox13.Controls.Add(Me.chb_BE_A3_A4)
        Me.GroupBox13.Location = New System.Drawing.Point(221, 107)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox13.TabIndex = 19
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "A3 Konfigutation"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(61, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Faktor"
        '
        'nud_Faktor_A3_A4
        '
        Me.nud_Faktor_A3_A4.DecimalPlaces = 2
        Me.nud_Faktor_A3_A4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A3_A4.Location = New System.Drawing.Point(8, 39)
        Me.nud_Faktor_A3_A4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A3_A4.Name = "nud_Faktor_A3_A4"
        Me.nud_Faktor_A3_A4.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A3_A4.TabIndex = 11
        '
        'chb_A3_A4_Format_quer
        '
        Me.chb_A3_A4_Format_quer.AutoSize = True
        Me.chb_A3_A4_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A3_A4_Format_quer.Name = "chb_A3_A4_Format_quer"
        Me.chb_A3_A4_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A3_A4_Format_quer.TabIndex = 3
        Me.chb_A3_A4_Format_quer.Text = "Querformat"
        Me.chb_A3_A4_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A3_A4_Format_hoch
        '
        Me.chb_A3_A4_Format_hoch.AutoSize = True
        Me.chb_A3_A4_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A3_A4_Format_hoch.Name = "chb_A3_A4_Format_hoch"
        Me.chb_A3_A4_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A3_A4_Format_hoch.TabIndex = 2
        Me.chb_A3_A4_Format_hoch.Text = "Hochformat"
        Me.chb_A3_A4_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A3_A4
        '
        Me.chb_BE_A3_A4.AutoSize = True
        Me.chb_BE_A3_A4.Location = New System.Drawing.Point(8, 19)
        Me.chb_BE_A3_A4.Name = "chb_BE_A3_A4"
        Me.chb_BE_A3_A4.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A3_A4.TabIndex = 1
        Me.chb_BE_A3_A4.Text = "Beste Einpassung"
        Me.chb_BE_A3_A4.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.nud_Faktor_A1_A4)
        Me.GroupBox10.Controls.Add(Me.chb_A1_A4_Format_quer)
        Me.GroupBox10.Controls.Add(Me.chb_A1_A4_Format_hoch)
        Me.GroupBox10.Controls.Add(Me.chb_BE_A1_A4)
        Me.GroupBox10.Location = New System.Drawing.Point(221, 25)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "A1 Konfigutation"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(61, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Faktor"
        '
        'nud_Faktor_A1_A4
        '
        Me.nud_Faktor_A1_A4.DecimalPlaces = 2
        Me.nud_Faktor_A1_A4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A1_A4.Location = New System.Drawing.Point(8, 39)
        Me.nud_Faktor_A1_A4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A1_A4.Name = "nud_Faktor_A1_A4"
        Me.nud_Faktor_A1_A4.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A1_A4.TabIndex = 11
        '
        'chb_A1_A4_Format_quer
        '
        Me.chb_A1_A4_Format_quer.AutoSize = True
        Me.chb_A1_A4_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A1_A4_Format_quer.Name = "chb_A1_A4_Format_quer"
        Me.chb_A1_A4_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A1_A4_Format_quer.TabIndex = 3
        Me.chb_A1_A4_Format_quer.Text = "Querformat"
        Me.chb_A1_A4_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A1_A4_Format_hoch
        '
        Me.chb_A1_A4_Format_hoch.AutoSize = True
        Me.chb_A1_A4_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A1_A4_Format_hoch.Name = "chb_A1_A4_Format_hoch"
        Me.chb_A1_A4_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A1_A4_Format_hoch.TabIndex = 2
        Me.chb_A1_A4_Format_hoch.Text = "Hochformat"
        Me.chb_A1_A4_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A1_A4
        '
        Me.chb_BE_A1_A4.AutoSize = True
        Me.chb_BE_A1_A4.Location = New System.Drawing.Point(8, 19)
        Me.chb_BE_A1_A4.Name = "chb_BE_A1_A4"
        Me.chb_BE_A1_A4.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A1_A4.TabIndex = 1
        Me.chb_BE_A1_A4.Text = "Beste Einpassung"
        Me.chb_BE_A1_A4.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label9)
        Me.GroupBox12.Controls.Add(Me.nud_Faktor_A0_A4)
        Me.GroupBox12.Controls.Add(Me.chb_A0_A4_Format_quer)
        Me.GroupBox12.Controls.Add(Me.chb_A0_A4_Format_hoch)
        Me.GroupBox12.Controls.Add(Me.chb_BE_A0_A4)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox12.TabIndex = 17
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "A0 Konfigutation"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(61, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Faktor"
        '
        'nud_Faktor_A0_A4
        '
        Me.nud_Faktor_A0_A4.DecimalPlaces = 2
        Me.nud_Faktor_A0_A4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A0_A4.Location = New System.Drawing.Point(6, 39)
        Me.nud_Faktor_A0_A4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A0_A4.Name = "nud_Faktor_A0_A4"
        Me.nud_Faktor_A0_A4.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A0_A4.TabIndex = 11
        '
        'chb_A0_A4_Format_quer
        '
        Me.chb_A0_A4_Format_quer.AutoSize = True
        Me.chb_A0_A4_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A0_A4_Format_quer.Name = "chb_A0_A4_Format_quer"
        Me.chb_A0_A4_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A0_A4_Format_quer.TabIndex = 3
        Me.chb_A0_A4_Format_quer.Text = "Querformat"
        Me.chb_A0_A4_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A0_A4_Format_hoch
        '
        Me.chb_A0_A4_Format_hoch.AutoSize = True
        Me.chb_A0_A4_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A0_A4_Format_hoch.Name = "chb_A0_A4_Format_hoch"
        Me.chb_A0_A4_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A0_A4_Format_hoch.TabIndex = 2
        Me.chb_A0_A4_Format_hoch.Text = "Hochformat"
        Me.chb_A0_A4_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A0_A4
        '
        Me.chb_BE_A0_A4.AutoSize = True
        Me.chb_BE_A0_A4.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A0_A4.Name = "chb_BE_A0_A4"
        Me.chb_BE_A0_A4.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A0_A4.TabIndex = 1
        Me.chb_BE_A0_A4.Text = "Beste Einpassung"
        Me.chb_BE_A0_A4.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Controls.Add(Me.nud_Faktor_A2_A4)
        Me.GroupBox11.Controls.Add(Me.chb_A2_A4_Format_quer)
        Me.GroupBox11.Controls.Add(Me.chb_A2_A4_Format_hoch)
        Me.GroupBox11.Controls.Add(Me.chb_BE_A2_A4)
        Me.GroupBox11.Location = New System.Drawing.Point(7, 107)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(207, 76)
        Me.GroupBox11.TabIndex = 18
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "A2 Konfigutation"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(61, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Faktor"
        '
        'nud_Faktor_A2_A4
        '
        Me.nud_Faktor_A2_A4.DecimalPlaces = 2
        Me.nud_Faktor_A2_A4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nud_Faktor_A2_A4.Location = New System.Drawing.Point(6, 39)
        Me.nud_Faktor_A2_A4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Faktor_A2_A4.Name = "nud_Faktor_A2_A4"
        Me.nud_Faktor_A2_A4.Size = New System.Drawing.Size(47, 20)
        Me.nud_Faktor_A2_A4.TabIndex = 11
        '
        'chb_A2_A4_Format_quer
        '
        Me.chb_A2_A4_Format_quer.AutoSize = True
        Me.chb_A2_A4_Format_quer.Location = New System.Drawing.Point(125, 42)
        Me.chb_A2_A4_Format_quer.Name = "chb_A2_A4_Format_quer"
        Me.chb_A2_A4_Format_quer.Size = New System.Drawing.Size(78, 17)
        Me.chb_A2_A4_Format_quer.TabIndex = 3
        Me.chb_A2_A4_Format_quer.Text = "Querformat"
        Me.chb_A2_A4_Format_quer.UseVisualStyleBackColor = False
        '
        'chb_A2_A4_Format_hoch
        '
        Me.chb_A2_A4_Format_hoch.AutoSize = True
        Me.chb_A2_A4_Format_hoch.Location = New System.Drawing.Point(125, 19)
        Me.chb_A2_A4_Format_hoch.Name = "chb_A2_A4_Format_hoch"
        Me.chb_A2_A4_Format_hoch.Size = New System.Drawing.Size(81, 17)
        Me.chb_A2_A4_Format_hoch.TabIndex = 2
        Me.chb_A2_A4_Format_hoch.Text = "Hochformat"
        Me.chb_A2_A4_Format_hoch.UseVisualStyleBackColor = False
        '
        'chb_BE_A2_A4
        '
        Me.chb_BE_A2_A4.AutoSize = True
        Me.chb_BE_A2_A4.Location = New System.Drawing.Point(6, 19)
        Me.chb_BE_A2_A4.Name = "chb_BE_A2_A4"
        Me.chb_BE_A2_A4.Size = New System.Drawing.Size(111, 17)
        Me.chb_BE_A2_A4.TabIndex = 1
        Me.chb_BE_A2_A4.Text = "Beste Einpassung"
        Me.chb_BE_A2_A4.UseVisualStyleBackColor = False
        '
        'cb_Konfiguration_Speichern
        '
        Me.cb_Konfiguration_Speichern.Location = New System.Drawing.Point(211, 631)
        Me.cb_Konfiguration_Speichern.Name = "cb_Konfiguration_Speichern"
        Me.cb_Konfiguration_Speichern.Size = New System.Drawing.Size(234, 57)
        Me.cb_Konfiguration_Speichern.TabIndex = 2
        Me.cb_Konfiguration_Speichern.Text = "Konfiguration Speichern"
        Me.cb_Konfiguration_Speichern.UseVisualStyleBackColor = True
        '
        'Konfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 699)
        Me.Controls.Add(Me.cb_Konfiguration_Speichern)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Konfiguration"
        Me.Text = "Konfiguration "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.nud_Faktor_A0_A1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nud_Faktor_A0_A2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nud_Faktor_A1_A2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.nud_Faktor_A1_A3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nud_Faktor_A2_A3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nud_Faktor_A0_A3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.nud_Faktor_A3_A4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nud_Faktor_A1_A4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nud_Faktor_A0_A4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.nud_Faktor_A2_A4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chb_A0_A1_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A0_A1_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A0_A1 As System.Windows.Forms.CheckBox
    Friend WithEvents nud_Faktor_A0_A1 As System.Windows.Forms.NumericUpDown
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cb_Konfiguration_Speichern As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A0_A2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A0_A2_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A0_A2_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A0_A2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A1_A2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A1_A2_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A1_A2_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A1_A2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Private WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A1_A3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A1_A3_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A1_A3_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A1_A3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A2_A3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A2_A3_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A2_A3_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A2_A3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A0_A3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A0_A3_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A0_A3_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A0_A3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A3_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A3_A4_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A3_A4_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A3_A4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A1_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A1_A4_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A1_A4_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A1_A4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A0_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A0_A4_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A0_A4_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A0_A4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nud_Faktor_A2_A4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chb_A2_A4_Format_quer As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A2_A4_Format_hoch As System.Windows.Forms.CheckBox
    Friend WithEvents chb_BE_A2_A4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
End Class
