' Lets the user assign an installed printer to each sheet size A0 to A4 and to PDF output, and
' choose per size among the Modell, BE and Faktor options, a numeric factor and portrait or
' landscape. On load, saved choices are read from a per-user registry key into the controls. Every
' printer combo is then filled with the installed printer names, and the factor and orientation
' rules are applied so the controls agree with each other. Radio clicks reapply the factor rule
' for their size. The save button writes every control back under the same value names, closes the
' form and calls Hauptfenster.Drucker_aus_Reg_Auslesen.
Imports System.Drawing.Printing
Imports Microsoft.Win32


Public Class Drucker_Auswahl
    ''' <summary>
    ''' Shared by load and save; each handler opens the key itself and closes it again, so it is
    ''' never held open between events.
    ''' </summary>
    Dim Drucker_Key As RegistryKey

    'Vorbelegen der Druckerauswahlbox mit den Werten aus der Registry
    Private Sub Drucker_Auswahl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Returns Nothing when nothing has been saved yet, and in that case every control keeps
        ' its designer default.
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key IsNot Nothing Then
            ' GetValue returns Object, so these assignments rely on late-bound conversion; a
            ' missing value comes back as Nothing and gives an empty text.
            cmb_A0_Drucker.Text = Drucker_Key.GetValue("A0-Drucker")
            cmb_A1_Drucker.Text = Drucker_Key.GetValue("A1-Drucker")
            cmb_A2_Drucker.Text = Drucker_Key.GetValue("A2-Drucker")
            cmb_A3_Drucker.Text = Drucker_Key.GetValue("A3-Drucker")
            cmb_A4_Drucker.Text = Drucker_Key.GetValue("A4-Drucker")
            cmb_PDF_Drucker.Text = Drucker_Key.GetValue("PDF-Drucker")
            ' Booleans were saved as the strings "True" or "False", because SetValue stores a
            ' Boolean as its text; VB converts them back here, and a missing value becomes False.
            rot_Modell_A0.Checked = Drucker_Key.GetValue("Modell-A0")
            rot_Modell_A1.Checked = Drucker_Key.GetValue("Modell-A1")
            rot_Modell_A2.Checked = Drucker_Key.GetValue("Modell-A2")
            rot_Modell_A3.Checked = Drucker_Key.GetValue("Modell-A3")
            rot_Modell_A4.Checked = Drucker_Key.GetValue("Modell-A4")
            rot_BE_A0.Checked = Drucker_Key.GetValue("BE_A0")
            rot_BE_A1.Checked = Drucker_Key.GetValue("BE_A1")
            rot_BE_A2.Checked = Drucker_Key.GetValue("BE_A2")
            rot_BE_A3.Checked = Drucker_Key.GetValue("BE_A3")
            rot_BE_A4.Checked = Drucker_Key.GetValue("BE_A4")
            ' The factor was saved as the text of a Decimal and is converted back to a Decimal on
            ' assignment.
            num_Faktor_A0.Value = Drucker_Key.GetValue("Faktor_A0")
            num_Faktor_A1.Value = Drucker_Key.GetValue("Faktor_A1")
            num_Faktor_A2.Value = Drucker_Key.GetValue("Faktor_A2")
            num_Faktor_A3.Value = Drucker_Key.GetValue("Faktor_A3")
            num_Faktor_A4.Value = Drucker_Key.GetValue("Faktor_A4")
            rot_A0_Format_hoch.Checked = Drucker_Key.GetValue("A0_Format_hoch")
            rot_A1_Format_hoch.Checked = Drucker_Key.GetValue("A1_Format_hoch")
            rot_A2_Format_hoch.Checked = Drucker_Key.GetValue("A2_Format_hoch")
            rot_A3_Format_hoch.Checked = Drucker_Key.GetValue("A3_Format_hoch")
            rot_A4_Format_hoch.Checked = Drucker_Key.GetValue("A4_Format_hoch")
            Drucker_Key.Close()
        End If
        'Aufrufen der Routine zum einlesen der Drucker
        Drucker_initialisierung(cmb_A0_Drucker)
        Drucker_initialisierung(cmb_A1_Drucker)
        Drucker_initialisierung(cmb_A2_Drucker)
        Drucker_initialisierung(cmb_A3_Drucker)
        Drucker_initialisierung(cmb_A4_Drucker)
        Drucker_initialisierung(cmb_PDF_Drucker)
        ' Run after the registry values are restored so enabled states match them; for example,
        ' Modell-A0 = True disables num_Faktor_A0, while Modell and BE both False enable it and
        ' check rot_Faktor_A0.
        Faktor_Ausblenden(rot_Modell_A0, rot_BE_A0, num_Faktor_A0, rot_Faktor_A0)
        Faktor_Ausblenden(rot_Modell_A1, rot_BE_A1, num_Faktor_A1, rot_Faktor_A1)
        Faktor_Ausblenden(rot_Modell_A2, rot_BE_A2, num_Faktor_A2, rot_Faktor_A2)
        Faktor_Ausblenden(rot_Modell_A3, rot_BE_A3, num_Faktor_A3, rot_Faktor_A3)
        Faktor_Ausblenden(rot_Modell_A4, rot_BE_A4, num_Faktor_A4, rot_Faktor_A4)
        ' Guarantees that exactly one of each orientation pair ends up checked; a stored or
        ' missing A0_Format_hoch of False leaves rot_A0_Format_quer checked.
        Hochformat_Quer(rot_A0_Format_hoch, rot_A0_Format_quer)
        Hochformat_Quer(rot_A1_Format_hoch, rot_A1_Format_quer)
        Hochformat_Quer(rot_A2_Format_hoch, rot_A2_Format_quer)
        Hochformat_Quer(rot_A3_Format_hoch, rot_A3_Format_quer)
        Hochformat_Quer(rot_A4_Format_hoch, rot_A4_Format_quer)
    End Sub

    'Einlesen der Druckerinstallation
    Private Sub Drucker_initialisierung(ByVal Auswahlbox)
        'Read all printers
        For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1 
            ' Items are appended without clearing the box first, so the list holds each installed
            ' printer once only because Load runs once per form instance.
            Dim Drucker As String = PrinterSettings.InstalledPrinters.Item(i) 
            ' Auswahlbox is untyped, so Items.Add is resolved at run time and any control with an
            ' Items collection is accepted.
            Auswahlbox.Items.Add(Drucker)
        Next
     End Sub

    'Abspeichern der Daten aus der Drucker_Auswahl in der Registry
    Private Sub cb_Auswahl_Speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Auswahl_Speichern.Click
        ' CreateSubKey opens the key or creates it if absent; its handle is closed at once and the
        ' key reopened writable, so the following writes never hit a missing key.
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        Drucker_Key.CreateSubKey("AW_Drucker").Close()
        Drucker_Key.Close()
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        ' Strings are stored as text values; the Booleans and Decimals below are also stored as
        ' text, which the Load handler converts back.
        Drucker_Key.SetValue("A0-Drucker", cmb_A0_Drucker.Text)
        Drucker_Key.SetValue("A1-Drucker", cmb_A1_Drucker.Text)
        Drucker_Key.SetValue("A2-Drucker", cmb_A2_Drucker.Text)
        Drucker_Key.SetValue("A3-Drucker", cmb_A3_Drucker.Text)
        Drucker_Key.SetValue("A4-Drucker", cmb_A4_Drucker.Text)
        Drucker_Key.SetValue("PDF-Drucker", cmb_PDF_Drucker.Text)
        Drucker_Key.SetValue("Modell-A0", rot_Modell_A0.Checked)
        Drucker_Key.SetValue("Modell-A1", rot_Modell_A1.Checked)
        Drucker_Key.SetValue("Modell-A2", rot_Modell_A2.Checked)
        Drucker_Key.SetValue("Modell-A3", rot_Modell_A3.Checked)
        Drucker_Key.SetValue("Modell-A4", rot_Modell_A4.Checked)
        Drucker_Key.SetValue("BE_A0", rot_BE_A0.Checked)
        Drucker_Key.SetValue("BE_A1", rot_BE_A1.Checked)
        Drucker_Key.SetValue("BE_A2", rot_BE_A2.Checked)
        Drucker_Key.SetValue("BE_A3", rot_BE_A3.Checked)
        Drucker_Key.SetValue("BE_A4", rot_BE_A4.Checked)
        Drucker_Key.SetValue("Faktor_A0", num_Faktor_A0.Value)
        Drucker_Key.SetValue("Faktor_A1", num_Faktor_A1.Value)
        Drucker_Key.SetValue("Faktor_A2", num_Faktor_A2.Value)
        Drucker_Key.SetValue("Faktor_A3", num_Faktor_A3.Value)
        Drucker_Key.SetValue("Faktor_A4", num_Faktor_A4.Value)
        Drucker_Key.SetValue("A0_Format_hoch", rot_A0_Format_hoch.Checked)
        Drucker_Key.SetValue("A1_Format_hoch", rot_A1_Format_hoch.Checked)
        Drucker_Key.SetValue("A2_Format_hoch", rot_A2_Format_hoch.Checked)
        Drucker_Key.SetValue("A3_Format_hoch", rot_A3_Format_hoch.Checked)
        Drucker_Key.SetValue("A4_Format_hoch", rot_A4_Format_hoch.Checked)
        ' Closing the key before calling the main window means all values have been handed to the
        ' registry when Drucker_aus_Reg_Auslesen runs.
        Drucker_Key.Close()
        Me.Close()
        Hauptfenster.Drucker_aus_Reg_Auslesen()
    End Sub
    'Übergebene Konfiguration ausblenden
    Private Sub Einpassen(ByVal wert1, ByVal wert2, ByVal wert3)
        ' When wert1 is checked, wert2 is disabled and wert3 hidden; otherwise only wert2 is
        ' re-enabled, and wert3 keeps whatever visibility it had.
        If wert1.Checked = True Then
            wert2.Enabled = False
            wert3.Visible = False
        Else
            wert2.Enabled = True
        End If
    End Sub
    'Gegenseitiges deaktivieren der HochQuer Formate
    Private Sub Hochformat_Quer(ByVal rot_hoch, ByVal rot_quer)
        ' Forces the pair into opposite states: checked portrait clears landscape, and unchecked
        ' portrait selects landscape, so the pair is never both empty.
        If rot_hoch.Checked = True Then
            rot_quer.Checked = False
        Else
            rot_hoch.Checked = False
            rot_quer.Checked = True
        End If
    End Sub
    'Faktor Ausblenden
    Private Sub Faktor_Ausblenden(ByVal rot_Modell, ByVal rot_BE, ByVal num_Faktor, ByVal rot_Faktor)
        ' The parameters are untyped, so every member access is late bound.
        If rot_Modell.Checked = True Or rot_BE.Checked = True Then
            num_Faktor.Enabled = False
        Else
            num_Faktor.Enabled = True
            ' Selecting the factor radio here means that once neither Modell nor BE is chosen, the
            ' factor option is active together with its number box.
            rot_Faktor.Checked = True
        End If

    End Sub
    'A0 konfiguration
    Private Sub rot_Modell_A0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Modell_A0.Click
        ' All three radios of a size call the same rule, so any click on A0 recomputes whether the
        ' A0 factor can be edited.
        Faktor_Ausblenden(rot_Modell_A0, rot_BE_A0, num_Faktor_A0, rot_Faktor_A0)
    End Sub
    Private Sub rot_BE_A0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_BE_A0.Click
        Faktor_Ausblenden(rot_Modell_A0, rot_BE_A0, num_Faktor_A0, rot_Faktor_A0)
    End Sub
    ''' <summary>
    ''' The factor radio also reruns the rule, so choosing it re-enables num_Faktor_A0 once Modell
    ''' and BE are no longer checked.
    ''' </summary>
    Private Sub rot_Faktor_A0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Faktor_A0.Click
        Faktor_Ausblenden(rot_Modell_A0, rot_BE_A0, num_Faktor_A0, rot_Faktor_A0)
    End Sub
    'A1 Konfiguration
    Private Sub rot_Modell_A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Modell_A1.Click
        ' Same rule as for A0, applied to the A1 controls.
        Faktor_Ausblenden(rot_Modell_A1, rot_BE_A1, num_Faktor_A1, rot_Faktor_A1)
    End Sub
    Private Sub rot_BE_A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_BE_A1.Click
        Faktor_Ausblenden(rot_Modell_A1, rot_BE_A1, num_Faktor_A1, rot_Faktor_A1)
    End Sub
    Private Sub rot_Faktor_A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Faktor_A1.Click
        Faktor_Ausblenden(rot_Modell_A1, rot_BE_A1, num_Faktor_A1, rot_Faktor_A1)
    End Sub
    'A2 Konfiguration
    Private Sub rot_Modell_A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Modell_A2.Click
        ' Same rule as for A0, applied to the A2 controls.
        Faktor_Ausblenden(rot_Modell_A2, rot_BE_A2, num_Faktor_A2, rot_Faktor_A2)
    End Sub
    Private Sub rot_BE_A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_BE_A2.Click
        Faktor_Ausblenden(rot_Modell_A2, rot_BE_A2, num_Faktor_A2, rot_Faktor_A2)
    End Sub
    Private Sub rot_Faktor_A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Faktor_A2.Click
        Faktor_Ausblenden(rot_Modell_A2, rot_BE_A2, num_Faktor_A2, rot_Faktor_A2)
    End Sub
    'A3 Konfiguration
    Private Sub rot_Modell_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Modell_A3.Click
        ' Same rule as for A0, applied to the A3 controls.
        Faktor_Ausblenden(rot_Modell_A3, rot_BE_A3, num_Faktor_A3, rot_Faktor_A3)
    End Sub
    Private Sub rot_BE_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_BE_A3.Click
        Faktor_Ausblenden(rot_Modell_A3, rot_BE_A3, num_Faktor_A3, rot_Faktor_A3)
    End Sub
    Private Sub rot_Faktor_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Faktor_A3.Click
        Faktor_Ausblenden(rot_Modell_A3, rot_BE_A3, num_Faktor_A3, rot_Faktor_A3)
    End Sub
    'A4 Konfiguration
    Private Sub rot_Modell_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Modell_A4.Click
        ' Same rule as for A0, applied to the A4 controls.
        Faktor_Ausblenden(rot_Modell_A4, rot_BE_A4, num_Faktor_A4, rot_Faktor_A4)
    End Sub
    Private Sub rot_BE_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_BE_A4.Click
        Faktor_Ausblenden(rot_Modell_A4, rot_BE_A4, num_Faktor_A4, rot_Faktor_A4)
    End Sub
    Private Sub rot_Faktor_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rot_Faktor_A4.Click
        Faktor_Ausblenden(rot_Modell_A4, rot_BE_A4, num_Faktor_A4, rot_Faktor_A4)
    End Sub

    Private Sub cmb_Angepasste_Konfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Angepasste_Konfiguration.Click
        ' Uses the VB default form instance and opens it modeless, so this form stays usable while
        ' Konfiguration is open.
        Konfiguration.Show()
    End Sub
End Class
