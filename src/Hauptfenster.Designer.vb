<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptfenster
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
        Me.chb_A0 = New System.Windows.Forms.CheckBox
        Me.chb_A1 = New System.Windows.Forms.CheckBox
        Me.chb_A2 = New System.Windows.Forms.CheckBox
        Me.chb_A3 = New System.Windows.Forms.CheckBox
        Me.chb_A4 = New System.Windows.Forms.CheckBox
        Me.chb_PDF = New System.Windows.Forms.CheckBox
        Me.chb_Automatik = New System.Windows.Forms.CheckBox
        Me.chb_Aktuelles_Blatt = New System.Windows.Forms.CheckBox
        Me.chb_Alle_Blaetter_Drucken = New System.Windows.Forms.CheckBox
        Me.cb_Drucken = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl_A0_Drucker = New System.Windows.Forms.Label
        Me.lbl_A1_Drucker = New System.Windows.Forms.Label
        Me.lbl_A2_Drucker = New System.Windows.Forms.Label
        Me.lbl_A3_Drucker = New System.Windows.Forms.Label
        Me.lbl_A4_Drucker = New System.Windows.Forms.Label
        Me.lbl_PDF_Drucker = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.nud_Anzahl_Blaetter = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nud_Anzahl_Blaetter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'chb_A0
        '
        Me.chb_A0.AutoSize = True
        Me.chb_A0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_A0.Location = New System.Drawing.Point(166, 33)
        Me.chb_A0.Name = "chb_A0"
        Me.chb_A0.Size = New System.Drawing.Size(40, 19)
        Me.chb_A0.TabIndex = 1
        Me.chb_A0.Text = "A0"
        Me.chb_A0.UseVisualStyleBackColor = True
        Me.chb_A0.Visible = False
        '
        'chb_A1
        '
        Me.chb_A1.AutoSize = True
        Me.chb_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_A1.Location = New System.Drawing.Point(4, 45)
        Me.chb_A1.Name = "chb_A1"
        Me.chb_A1.Size = New System.Drawing.Size(40, 19)
        Me.chb_A1.TabIndex = 2
        Me.chb_A1.Text = "A1"
        Me.chb_A1.UseVisualStyleBackColor = True
        '
        'chb_A2
        '
        Me.chb_A2.AutoSize = True
        Me.chb_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_A2.Location = New System.Drawing.Point(47, 45)
        Me.chb_A2.Name = "chb_A2"
        Me.chb_A2.Size = New System.Drawing.Size(40, 19)
        Me.chb_A2.TabIndex = 3
        Me.chb_A2.Text = "A2"
        Me.chb_A2.UseVisualStyleBackColor = True
        '
        'chb_A3
        '
        Me.chb_A3.AutoSize = True
        Me.chb_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_A3.Location = New System.Drawing.Point(4, 69)
        Me.chb_A3.Name = "chb_A3"
        Me.chb_A3.Size = New System.Drawing.Size(40, 19)
        Me.chb_A3.TabIndex = 4
        Me.chb_A3.Text = "A3"
        Me.chb_A3.UseVisualStyleBackColor = True
        '
        'chb_A4
        '
        Me.chb_A4.AutoSize = True
        Me.chb_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_A4.Location = New System.Drawing.Point(47, 69)
        Me.chb_A4.Name = "chb_A4"
        Me.chb_A4.Size = New System.Drawing.Size(40, 19)
        Me.chb_A4.TabIndex = 5
        Me.chb_A4.Text = "A4"
        Me.chb_A4.UseVisualStyleBackColor = True
        '
        'chb_PDF
        '
        Me.chb_PDF.AutoSize = True
        Me.chb_PDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_PDF.Location = New System.Drawing.Point(6, 19)
        Me.chb_PDF.Name = "chb_PDF"
        Me.chb_PDF.Size = New System.Drawing.Size(101, 19)
        Me.chb_PDF.TabIndex = 6
        Me.chb_PDF.Text = "PDF Erstellen"
        Me.chb_PDF.UseVisualStyleBackColor = True
        '
        'chb_Automatik
        '
        Me.chb_Automatik.AutoSize = True
        Me.chb_Automatik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Automatik.Location = New System.Drawing.Point(4, 20)
        Me.chb_Automatik.Name = "chb_Automatik"
        Me.chb_Automatik.Size = New System.Drawing.Size(80, 19)
        Me.chb_Automatik.TabIndex = 7
        Me.chb_Automatik.Text = "Automatik"
        Me.chb_Automatik.UseVisualStyleBackColor = True
        '
        'chb_Aktuelles_Blatt
        '
        Me.chb_Aktuelles_Blatt.AutoSize = True
        Me.chb_Aktuelles_Blatt.Enabled = False
        Me.chb_Aktuelles_Blatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Aktuelles_Blatt.Location = New System.Drawing.Point(6, 45)
        Me.chb_Aktuelles_Blatt.Name = "chb_Aktuelles_Blatt"
        Me.chb_Aktuelles_Blatt.Size = New System.Drawing.Size(151, 19)
        Me.chb_Aktuelles_Blatt.TabIndex = 8
        Me.chb_Aktuelles_Blatt.Text = "Aktuelles Blatt Drucken"
        Me.chb_Aktuelles_Blatt.UseVisualStyleBackColor = True
        '
        'chb_Alle_Blaetter_Drucken
        '
        Me.chb_Alle_Blaetter_Drucken.AutoSize = True
        Me.chb_Alle_Blaetter_Drucken.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Alle_Blaetter_Drucken.Location = New System.Drawing.Point(6, 70)
        Me.chb_Alle_Blaetter_Drucken.Name = "chb_Alle_Blaetter_Drucken"
        Me.chb_Alle_Blaetter_Drucken.Size = New System.Drawing.Size(144, 20)
        Me.chb_Alle_Blaetter_Drucken.TabIndex = 9
        Me.chb_Alle_Blaetter_Drucken.Text = "Alle Blätter Drucken"
        Me.chb_Alle_Blaetter_Drucken.UseVisualStyleBackColor = True
        Me.chb_Alle_Blaetter_Drucken.Visible = False
        '
        'cb_Drucken
        '
        Me.cb_Drucken.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_Drucken.Location = New System.Drawing.Point(45, 130)
        Me.cb_Drucken.Name = "cb_Drucken"
        Me.cb_Drucken.Size = New System.Drawing.Size(191, 54)
        Me.cb_Drucken.TabIndex = 10
        Me.cb_Drucken.Text = "DRUCKEN"
        Me.cb_Drucken.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "A0:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "A1:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "A2:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "A3:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "A4:"
        '
        'lbl_A0_Drucker
        '
        Me.lbl_A0_Drucker.AutoSize = True
        Me.lbl_A0_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A0_Drucker.Location = New System.Drawing.Point(32, 15)
        Me.lbl_A0_Drucker.Name = "lbl_A0_Drucker"
        Me.lbl_A0_Drucker.Size = New System.Drawing.Size(91, 15)
        Me.lbl_A0_Drucker.TabIndex = 17
        Me.lbl_A0_Drucker.Text = "lbl_A0_Drucker"
        '
        'lbl_A1_Drucker
        '
        Me.lbl_A1_Drucker.AutoSize = True
        Me.lbl_A1_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A1_Drucker.Location = New System.Drawing.Point(32, 37)
        Me.lbl_A1_Drucker.Name = "lbl_A1_Drucker"
        Me.lbl_A1_Drucker.Size = New System.Drawing.Size(91, 15)
        Me.lbl_A1_Drucker.TabIndex = 18
        Me.lbl_A1_Drucker.Text = "lbl_A1_Drucker"
        '
        'lbl_A2_Drucker
        '
        Me.lbl_A2_Drucker.AutoSize = True
        Me.lbl_A2_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A2_Drucker.Location = New System.Drawing.Point(32, 60)
        Me.lbl_A2_Drucker.Name = "lbl_A2_Drucker"
        Me.lbl_A2_Drucker.Size = New System.Drawing.Size(91, 15)
        Me.lbl_A2_Drucker.TabIndex = 19
        Me.lbl_A2_Drucker.Text = "lbl_A2_Drucker"
        '
        'lbl_A3_Drucker
        '
        Me.lbl_A3_Drucker.AutoSize = True
        Me.lbl_A3_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A3_Drucker.Location = New System.Drawing.Point(32, 83)
        Me.lbl_A3_Drucker.Name = "lbl_A3_Drucker"
        Me.lbl_A3_Drucker.Size = New System.Drawing.Size(91, 15)
        Me.lbl_A3_Drucker.TabIndex = 20
        Me.lbl_A3_Drucker.Text = "lbl_A3_Drucker"
        '
        'lbl_A4_Drucker
        '
        Me.lbl_A4_Drucker.AutoSize = True
        Me.lbl_A4_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A4_Drucker.Location = New System.Drawing.Point(32, 105)
        Me.lbl_A4_Drucker.Name = "lbl_A4_Drucker"
        Me.lbl_A4_Drucker.Size = New System.Drawing.Size(91, 15)
        Me.lbl_A4_Drucker.TabIndex = 21
        Me.lbl_A4_Drucker.Text = "lbl_A4_Drucker"
        '
        'lbl_PDF_Drucker
        '
        Me.lbl_PDF_Drucker.AutoSize = True
        Me.lbl_PDF_Drucker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PDF_Drucker.Location = New System.Drawing.Point(32, 129)
        Me.lbl_PDF_Drucker.Name = "lbl_PDF_Drucker"
        Me.lbl_PDF_Drucker.Size = New System.Drawing.Size(101, 15)
        Me.lbl_PDF_Drucker.TabIndex = 23
        Me.lbl_PDF_Drucker.Text = "lbl_PDF_Drucker"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(-2, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 15)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "PDF:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chb_A1)
        Me.GroupBox1.Controls.Add(Me.chb_Automatik)
        Me.GroupBox1.Controls.Add(Me.chb_A2)
        Me.GroupBox1.Controls.Add(Me.chb_A3)
        Me.GroupBox1.Controls.Add(Me.chb_A4)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(95, 103)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Drucken auf:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.nud_Anzahl_Blaetter)
        Me.GroupBox2.Controls.Add(Me.chb_PDF)
        Me.GroupBox2.Controls.Add(Me.chb_Aktuelles_Blatt)
        Me.GroupBox2.Controls.Add(Me.chb_Alle_Blaetter_Drucken)
        Me.GroupBox2.Location = New System.Drawing.Point(110, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(171, 103)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Auswahl:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Exemplare"
        '
        'nud_Anzahl_Blaetter
        '
        Me.nud_Anzahl_Blaetter.Location = New System.Drawing.Point(6, 71)
        Me.nud_Anzahl_Blaetter.Name = "nud_Anzahl_Blaetter"
        Me.nud_Anzahl_Blaetter.Size = New System.Drawing.Size(38, 20)
        Me.nud_Anzahl_Blaetter.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chb_A0)
        Me.GroupBox3.Controls.Add(Me.lbl_PDF_Drucker)
        Me.GroupBox3.Controls.Add(Me.lbl_A4_Drucker)
        Me.GroupBox3.Controls.Add(Me.lbl_A3_Drucker)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.lbl_A2_Drucker)
        Me.GroupBox3.Controls.Add(Me.lbl_A1_Drucker)
        Me.GroupBox3.Controls.Add(Me.lbl_A0_Drucker)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 190)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 157)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Eingestellte Drucker:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(186, 352)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "(c)2007 A.Alnetra"
        '
        'Hauptfenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 374)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cb_Drucken)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 408)
        Me.MinimumSize = New System.Drawing.Size(300, 408)
        Me.Name = "Hauptfenster"
        Me.Text = "Inventor Drucker     v.1.0.1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nud_Anzahl_Blaetter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chb_A0 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A1 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A2 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A3 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_A4 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_PDF As System.Windows.Forms.CheckBox
    Friend WithEvents chb_Automatik As System.Windows.Forms.CheckBox
    Friend WithEvents chb_Aktuelles_Blatt As System.Windows.Forms.CheckBox
    Friend WithEvents chb_Alle_Blaetter_Drucken As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Drucken As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_A0_Drucker As System.Windows.Forms.Label
    Friend WithEvents lbl_A1_Drucker As System.Windows.Forms.Label
    Friend WithEvents lbl_A2_Drucker As System.Windows.Forms.Label
    Friend WithEvents lbl_A3_Drucker As System.Windows.Forms.Label
    Friend WithEvents lbl_A4_Drucker As System.Windows.Forms.Label
    Friend WithEvents lbl_PDF_Drucker As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents nud_Anzahl_Blaetter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
