Imports Microsoft.Win32

''' <summary>
''' These tests check the main window, the printer selection and the pair configuration against the
''' registry, each starting from a deleted key.
''' </summary>
Public Class Fenster_Tests
    Inherits Programm

    <Fact>
    Public Sub Erster_Start_legt_Schluessel_an_und_zweiter_zeigt_Drucker()
        Dim Fenster = Starten()
        ' The first start creates the key that the base constructor deleted, with no printers
        ' stored yet.
        Assert.NotNull(Registry.CurrentUser.OpenSubKey("Software\AW_Drucker"))
        Assert.Equal("", Feld(Fenster, "lbl_A0_Drucker").Text)
        Assert.Equal("", Feld(Fenster, "lbl_PDF_Drucker").Text)
        Doppelklick(Fenster, "GroupBox1")
        Dim Konfig = Offen("Konfiguration")
        ' All ten pairs of a larger and a smaller format start with best fit on and the factor
        ' disabled.
        For Each Paar In {"A0_A1", "A0_A2", "A1_A2", "A0_A3", "A1_A3", "A2_A3", "A0_A4", "A1_A4", "A2_A4", "A3_A4"}
            Assert.True(Feld(Konfig, "chb_BE_" & Paar).Checked)
            Assert.False(Feld(Konfig, "nud_Faktor_" & Paar).Enabled)
        Next
        Fenster.Close()
        Konfig.Close()

        Setzen("A3-Drucker", "Laser")
        ' Closing disposed the default instance, so Starten gets a new window, which must show the
        ' stored A3 printer.
        Fenster = Starten()
        Assert.Equal("Laser", Feld(Fenster, "lbl_A3_Drucker").Text)
        Assert.Equal("", Feld(Fenster, "lbl_A4_Drucker").Text)
    End Sub

    <Fact>
    Public Sub Formate_schliessen_sich_aus_und_bleiben_beim_Klick_gewaehlt()
        Dim Fenster = Starten()
        Dim Namen = {"chb_A1", "chb_A2", "chb_A3", "chb_A4", "chb_Automatik"}
        ' Each box is clicked twice, and the second click would switch a plain check box off. The
        ' test therefore expects the window to keep the clicked box on and all the others off.
        For Each Name In Namen
            Klick(Fenster, Name)
            Klick(Fenster, Name)
            For Each Anderes In Namen
                Assert.Equal(Anderes = Name, CBool(Feld(Fenster, Anderes).Checked))
            Next
        Next
    End Sub

    <Fact>
    Public Sub Druckerauswahl_speichert_und_laedt_jedes_Format()
        Dim Drucker = Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String).ToList
        ' At least one printer must be installed, because every combo box must list the installed
        ' printers in the same order.
        Assert.NotEmpty(Drucker)
        Dim Fenster = Starten()
        Doppelklick(Fenster, "GroupBox3")
        Dim Auswahl = Offen("Drucker_Auswahl")
        For Each Groesse In {"A0", "A1", "A2", "A3", "A4", "PDF"}
            Assert.Equal(Drucker, DirectCast(Feld(Auswahl, "cmb_" & Groesse & "_Drucker"), ComboBox).Items.Cast(Of String).ToList)
        Next
        For Each Groesse In {"A0", "A1", "A2", "A3", "A4"}
            ' These names are not real printers; appending the format keeps each stored value
            ' distinguishable on reload.
            Feld(Auswahl, "cmb_" & Groesse & "_Drucker").Text = Drucker.Last & Groesse
        Next
        Feld(Auswahl, "cmb_PDF_Drucker").Text = Drucker.First
        Klick(Auswahl, "rot_Modell_A0")
        Klick(Auswahl, "rot_BE_A1")
        Feld(Auswahl, "num_Faktor_A2").Value = 0.25D
        Klick(Auswahl, "rot_A2_Format_hoch")
        Klick(Auswahl, "cb_Auswahl_Speichern")

        ' Saving closes the selection window and updates the labels of the main window.
        Assert.Null(Offen("Drucker_Auswahl"))
        Assert.Equal(Drucker.Last & "A3", Feld(Fenster, "lbl_A3_Drucker").Text)
        Assert.Equal(Drucker.First, Feld(Fenster, "lbl_PDF_Drucker").Text)

        Doppelklick(Fenster, "GroupBox3")
        Auswahl = Offen("Drucker_Auswahl")
        Assert.Equal(Drucker.Last & "A4", Feld(Auswahl, "cmb_A4_Drucker").Text)
        Assert.True(Feld(Auswahl, "rot_Modell_A0").Checked)
        Assert.True(Feld(Auswahl, "rot_BE_A1").Checked)
        Assert.True(Feld(Auswahl, "rot_Faktor_A2").Checked)
        Assert.Equal(0.25D, Feld(Auswahl, "num_Faktor_A2").Value)
        Assert.True(Feld(Auswahl, "num_Faktor_A2").Enabled)
        ' BE_A1 was chosen, so its factor field stays disabled.
        Assert.False(Feld(Auswahl, "num_Faktor_A1").Enabled)
        Assert.True(Feld(Auswahl, "rot_A2_Format_hoch").Checked)
        ' A3 was never changed and is expected to load in landscape.
        Assert.True(Feld(Auswahl, "rot_A3_Format_quer").Checked)
    End Sub

    <Fact>
    Public Sub Konfiguration_speichert_jedes_Paar_und_schaltet_Faktor()
        Dim Fenster = Starten()
        Doppelklick(Fenster, "GroupBox1")
        Dim Konfig = Offen("Konfiguration")
        ' One click clears the preset best fit and enables the factor.
        Klick(Konfig, "chb_BE_A1_A3")
        Assert.True(Feld(Konfig, "nud_Faktor_A1_A3").Enabled)
        Feld(Konfig, "nud_Faktor_A1_A3").Value = 0.4D
        ' Portrait and landscape of a pair exclude each other, whichever order they are clicked
        ' in.
        Klick(Konfig, "chb_A1_A3_Format_hoch")
        Assert.False(Feld(Konfig, "chb_A1_A3_Format_quer").Checked)
        Klick(Konfig, "chb_A3_A4_Format_hoch")
        Klick(Konfig, "chb_A3_A4_Format_quer")
        Assert.False(Feld(Konfig, "chb_A3_A4_Format_hoch").Checked)
        ' Two clicks restore best fit, which disables the factor again.
        Klick(Konfig, "chb_BE_A0_A1")
        Klick(Konfig, "chb_BE_A0_A1")
        Assert.False(Feld(Konfig, "nud_Faktor_A0_A1").Enabled)
        Klick(Konfig, "cb_Konfiguration_Speichern")
        Assert.Null(Offen("Konfiguration"))

        Doppelklick(Fenster, "GroupBox1")
        Konfig = Offen("Konfiguration")
        ' After saving and reopening, each change must come back; the factor field stays enabled
        ' because best fit is off.
        Assert.False(Feld(Konfig, "chb_BE_A1_A3").Checked)
        Assert.Equal(0.4D, Feld(Konfig, "nud_Faktor_A1_A3").Value)
        Assert.True(Feld(Konfig, "nud_Faktor_A1_A3").Enabled)
        Assert.True(Feld(Konfig, "chb_A1_A3_Format_hoch").Checked)
        Assert.False(Feld(Konfig, "chb_A1_A3_Format_quer").Checked)
        Assert.True(Feld(Konfig, "chb_A3_A4_Format_quer").Checked)
        Assert.True(Feld(Konfig, "chb_BE_A0_A1").Checked)
        ' A pair left untouched reloads in landscape.
        Assert.True(Feld(Konfig, "chb_A0_A4_Format_quer").Checked)
    End Sub
End Class
