' Shows and edits per-format-pair print settings kept as named values under the current user's
' Software\AW_Drucker registry key. On load, the four Angepasst_A*_Einstellungen methods open the
' key, copy the stored values for each pair into a best-fit checkbox, a numeric factor and an
' upright/landscape checkbox pair, then close the key again. Click handlers keep each factor field
' disabled while best fit is checked, and make each upright/landscape pair act as a single choice.
' The save button writes all ten pairs back under the same value names and closes the form.
Imports Microsoft.Win32
Public Class Konfiguration
    ''' <summary>
    ''' Shared handle to the settings key. Every method that uses it opens it first and closes it
    ''' before returning, so no open handle is kept between calls.
    ''' </summary>
    Dim Drucker_Key As RegistryKey
    Dim str_regwert As String
    Dim int_regwert As Integer

    Private Sub Konfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each call reads its pairs straight into the controls, so the stored values must already
        ' exist in a form those controls accept. All ten pairs are filled before the form is
        ' shown.
        Angepasst_A1_Einstellungen()
        Angepasst_A2_Einstellungen()
        Angepasst_A3_Einstellungen()
        Angepasst_A4_Einstellungen()

    End Sub

    ''' <summary>
    ''' Writes ten triples, thirty values in all: best fit, factor and upright flag per pair. The
    ''' landscape box is never stored, because it is always the opposite of the upright box.
    ''' </summary>
    Private Sub cb_Konfiguration_Speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Konfiguration_Speichern.Click
        ' Opened with writable = True because SetValue on a read-only key throws. The key is
        ' expected to exist already, since the result is used without a check.
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)

        'Abspeichern der Konfiguration für A1-A0
        Drucker_Key.SetValue("A1-A0_BE", chb_BE_A0_A1.Checked)
        ' Value names put the larger format first (A1-A0), while control names put the smaller one
        ' first (A0_A1); keep this mapping when adding pairs. SetValue gets a Decimal, which the
        ' registry API stores as its text (REG_SZ), so a factor of 1.5 is written as its string in
        ' the current culture.
        Drucker_Key.SetValue("A1-A0_FA", nud_Faktor_A0_A1.Value)
        ' Booleans are likewise stored as the text "True" or "False", which the loaders convert
        ' back through late binding.
        Drucker_Key.SetValue("A1-A0_Hochformat", chb_A0_A1_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A2-A0
        Drucker_Key.SetValue("A2-A0_BE", chb_BE_A0_A2.Checked)
        Drucker_Key.SetValue("A2-A0_FA", nud_Faktor_A0_A2.Value)
        Drucker_Key.SetValue("A2-A0_Hochformat", chb_A0_A2_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A2-A1
        Drucker_Key.SetValue("A2-A1_BE", chb_BE_A1_A2.Checked)
        Drucker_Key.SetValue("A2-A1_FA", nud_Faktor_A1_A2.Value)
        Drucker_Key.SetValue("A2-A1_Hochformat", chb_A1_A2_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A3-A0
        Drucker_Key.SetValue("A3-A0_BE", chb_BE_A0_A3.Checked)
        Drucker_Key.SetValue("A3-A0_FA", nud_Faktor_A0_A3.Value)
        Drucker_Key.SetValue("A3-A0_Hochformat", chb_A0_A3_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A3-A1
        Drucker_Key.SetValue("A3-A1_BE", chb_BE_A1_A3.Checked)
        Drucker_Key.SetValue("A3-A1_FA", nud_Faktor_A1_A3.Value)
        Drucker_Key.SetValue("A3-A1_Hochformat", chb_A1_A3_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A3-A2
        Drucker_Key.SetValue("A3-A2_BE", chb_BE_A2_A3.Checked)
        Drucker_Key.SetValue("A3-A2_FA", nud_Faktor_A2_A3.Value)
        Drucker_Key.SetValue("A3-A2_Hochformat", chb_A2_A3_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A4-A0
        Drucker_Key.SetValue("A4-A0_BE", chb_BE_A0_A4.Checked)
        Drucker_Key.SetValue("A4-A0_FA", nud_Faktor_A0_A4.Value)
        Drucker_Key.SetValue("A4-A0_Hochformat", chb_A0_A4_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A4-A1
        Drucker_Key.SetValue("A4-A1_BE", chb_BE_A1_A4.Checked)
        Drucker_Key.SetValue("A4-A1_FA", nud_Faktor_A1_A4.Value)
        Drucker_Key.SetValue("A4-A1_Hochformat", chb_A1_A4_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A4-A2
        Drucker_Key.SetValue("A4-A2_BE", chb_BE_A2_A4.Checked)
        Drucker_Key.SetValue("A4-A2_FA", nud_Faktor_A2_A4.Value)
        Drucker_Key.SetValue("A4-A2_Hochformat", chb_A2_A4_Format_hoch.Checked)

        'Abspeichern der Konfiguration für A4-A3
        Drucker_Key.SetValue("A4-A3_BE", chb_BE_A3_A4.Checked)
        Drucker_Key.SetValue("A4-A3_FA", nud_Faktor_A3_A4.Value)
        Drucker_Key.SetValue("A4-A3_Hochformat", chb_A3_A4_Format_hoch.Checked)


        ' The form closes only after all thirty values have been written. An exception from any
        ' SetValue leaves the form open, with the earlier values already written.
        Drucker_Key.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Template for every pair: read best fit into its checkbox, load the factor and enable it only
    ''' without best fit, then set upright from the registry and derive landscape from it.
    ''' </summary>
    Public Sub Angepasst_A1_Einstellungen()
        'Unter der Voraussetzung, dass der User die Registry noch nie angepasst hast, 
        'sollen so die Standartwerte in der Konfigurationsdatei angezeigt werden. 
        'Standartwerte z.B. Beste Einpassung ist in der Registry auf true

        'Standartwerte und angepasste Werte für die Einpassung von A1 auf A0
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        ' GetValue returns an Object. With late binding, the stored text "True" or "False" is
        ' converted to Boolean for this comparison, so a value written by the save handler reads
        ' back as the same checked state.
        If Drucker_Key.GetValue("A1-A0_BE") = True Then
            chb_BE_A0_A1.Checked = True
        Else
            chb_BE_A0_A1.Checked = False
        End If
        ' The stored text is converted to Decimal on assignment. It must lie between the control's
        ' Minimum and Maximum, or NumericUpDown throws ArgumentOutOfRangeException and the load
        ' stops here.
        nud_Faktor_A0_A1.Value = Drucker_Key.GetValue("A1-A0_FA")
        ' Runs after the best-fit box is set, so the factor field starts in the same enabled state
        ' Einpassen would give it after a click: best fit on means the factor field is greyed out.
        If chb_BE_A0_A1.Checked = True Then
            nud_Faktor_A0_A1.Enabled = False
        Else
            nud_Faktor_A0_A1.Enabled = True
        End If
        ' Only the upright value is read from the registry. The landscape box is derived from it
        ' just below.
        chb_A0_A1_Format_hoch.Checked = Drucker_Key.GetValue("A1-A0_Hochformat")
        ' Forces the pair into a one-of-two state. For example, a stored "False" gives upright
        ' unchecked and landscape checked, and a stored "True" gives the reverse.
        If chb_A0_A1_Format_hoch.Checked = True Then
            chb_A0_A1_Format_quer.Checked = False
        Else
            chb_A0_A1_Format_hoch.Checked = False
            chb_A0_A1_Format_quer.Checked = True
        End If


        ' Released here because every loader reopens the shared field, and the save handler opens
        ' its own handle.
        Drucker_Key.Close()
    End Sub
    ''' <summary>
    ''' Same three steps as the A1 loader, once for A2-A0 and once for A2-A1, opening and closing
    ''' the key around each pair.
    ''' </summary>
    Public Sub Angepasst_A2_Einstellungen()

        'Standartwerte und angepasste Werte für Einpassung von A2 auf A0
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A2-A0_BE") = True Then
            chb_BE_A0_A2.Checked = True
        Else
            chb_BE_A0_A2.Checked = False
        End If
        nud_Faktor_A0_A2.Value = Drucker_Key.GetValue("A2-A0_FA")
        If chb_BE_A0_A2.Checked = True Then
            nud_Faktor_A0_A2.Enabled = False
        Else
            nud_Faktor_A0_A2.Enabled = True
        End If
        chb_A0_A2_Format_hoch.Checked = Drucker_Key.GetValue("A2-A0_Hochformat")
        If chb_A0_A2_Format_hoch.Checked = True Then
            chb_A0_A2_Format_quer.Checked = False
        Else
            chb_A0_A2_Format_hoch.Checked = False
            chb_A0_A2_Format_quer.Checked = True
        End If
        ' Closing between pairs keeps the field pointing at one open handle at a time. Reopening
        ' right after reads the same key again.
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A2 auf A1
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A2-A1_BE") = True Then
            chb_BE_A1_A2.Checked = True
        Else
            chb_BE_A1_A2.Checked = False
        End If
        nud_Faktor_A1_A2.Value = Drucker_Key.GetValue("A2-A1_FA")
        If chb_BE_A1_A2.Checked = True Then
            nud_Faktor_A1_A2.Enabled = False
        Else
            nud_Faktor_A1_A2.Enabled = True
        End If
        chb_A1_A2_Format_hoch.Checked = Drucker_Key.GetValue("A2-A1_Hochformat")
        If chb_A1_A2_Format_hoch.Checked = True Then
            chb_A1_A2_Format_quer.Checked = False
        Else
            chb_A1_A2_Format_hoch.Checked = False
            chb_A1_A2_Format_quer.Checked = True
        End If


        Drucker_Key.Close()
    End Sub

    ''' <summary>
    ''' Handles the three pairs whose first format is A3 (A3-A0, A3-A1, A3-A2) with the same
    ''' per-pair steps.
    ''' </summary>
    Public Sub Angepasst_A3_Einstellungen()
        'Standartwerte und angepasste Werte für Einpassung von A3 auf A0
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A3-A0_BE") = True Then
            chb_BE_A0_A3.Checked = True
        Else
            chb_BE_A0_A3.Checked = False
        End If
        nud_Faktor_A0_A3.Value = Drucker_Key.GetValue("A3-A0_FA")
        If chb_BE_A0_A3.Checked = True Then
            nud_Faktor_A0_A3.Enabled = False
        Else
            nud_Faktor_A0_A3.Enabled = True
        End If
        chb_A0_A3_Format_hoch.Checked = Drucker_Key.GetValue("A3-A0_Hochformat")
        If chb_A0_A3_Format_hoch.Checked = True Then
            chb_A0_A3_Format_quer.Checked = False
        Else
            chb_A0_A3_Format_hoch.Checked = False
            chb_A0_A3_Format_quer.Checked = True
        End If
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A3 auf A1
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A3-A1_BE") = True Then
            chb_BE_A1_A3.Checked = True
        Else
            chb_BE_A1_A3.Checked = False
        End If
        nud_Faktor_A1_A3.Value = Drucker_Key.GetValue("A3-A1_FA")
        If chb_BE_A1_A3.Checked = True Then
            nud_Faktor_A1_A3.Enabled = False
        Else
            nud_Faktor_A1_A3.Enabled = True
        End If
        chb_A1_A3_Format_hoch.Checked = Drucker_Key.GetValue("A3-A1_Hochformat")
        If chb_A1_A3_Format_hoch.Checked = True Then
            chb_A1_A3_Format_quer.Checked = False
        Else
            chb_A1_A3_Format_hoch.Checked = False
            chb_A1_A3_Format_quer.Checked = True
        End If
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A3 auf A2
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A3-A2_BE") = True Then
            chb_BE_A2_A3.Checked = True
        Else
            chb_BE_A2_A3.Checked = False
        End If
        nud_Faktor_A2_A3.Value = Drucker_Key.GetValue("A3-A2_FA")
        If chb_BE_A2_A3.Checked = True Then
            nud_Faktor_A2_A3.Enabled = False
        Else
            nud_Faktor_A2_A3.Enabled = True
        End If
        chb_A2_A3_Format_hoch.Checked = Drucker_Key.GetValue("A3-A2_Hochformat")
        If chb_A2_A3_Format_hoch.Checked = True Then
            chb_A2_A3_Format_quer.Checked = False
        Else
            chb_A2_A3_Format_hoch.Checked = False
            chb_A2_A3_Format_quer.Checked = True
        End If

        Drucker_Key.Close()
    End Sub

    ''' <summary>
    ''' Handles the four A4 pairs, A4-A0 to A4-A3. Together with the other loaders this covers all
    ''' ten value triples written by the save handler.
    ''' </summary>
    Public Sub Angepasst_A4_Einstellungen()
        'Standartwerte und angepasste Werte für Einpassung von A4 auf A0
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A4-A0_BE") = True Then
            chb_BE_A0_A4.Checked = True
        Else
            chb_BE_A0_A4.Checked = False
        End If
        ' As in the other loaders, a factor outside the control's range stops the load with an
        ' exception before the later A4 pairs are filled.
        nud_Faktor_A0_A4.Value = Drucker_Key.GetValue("A4-A0_FA")
        If chb_BE_A0_A4.Checked = True Then
            nud_Faktor_A0_A4.Enabled = False
        Else
            nud_Faktor_A0_A4.Enabled = True
        End If
        chb_A0_A4_Format_hoch.Checked = Drucker_Key.GetValue("A4-A0_Hochformat")
        If chb_A0_A4_Format_hoch.Checked = True Then
            chb_A0_A4_Format_quer.Checked = False
        Else
            chb_A0_A4_Format_hoch.Checked = False
            chb_A0_A4_Format_quer.Checked = True
        End If
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A4 auf A1
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A4-A1_BE") = True Then
            chb_BE_A1_A4.Checked = True
        Else
            chb_BE_A1_A4.Checked = False
        End If
        nud_Faktor_A1_A4.Value = Drucker_Key.GetValue("A4-A1_FA")
        If chb_BE_A1_A4.Checked = True Then
            nud_Faktor_A1_A4.Enabled = False
        Else
            nud_Faktor_A1_A4.Enabled = True
        End If
        chb_A1_A4_Format_hoch.Checked = Drucker_Key.GetValue("A4-A1_Hochformat")
        If chb_A1_A4_Format_hoch.Checked = True Then
            chb_A1_A4_Format_quer.Checked = False
        Else
            chb_A1_A4_Format_hoch.Checked = False
            chb_A1_A4_Format_quer.Checked = True
        End If
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A4 auf A2
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A4-A2_BE") = True Then
            chb_BE_A2_A4.Checked = True
        Else
            chb_BE_A2_A4.Checked = False
        End If
        nud_Faktor_A2_A4.Value = Drucker_Key.GetValue("A4-A2_FA")
        If chb_BE_A2_A4.Checked = True Then
            nud_Faktor_A2_A4.Enabled = False
        Else
            nud_Faktor_A2_A4.Enabled = True
        End If
        chb_A2_A4_Format_hoch.Checked = Drucker_Key.GetValue("A4-A2_Hochformat")
        If chb_A2_A4_Format_hoch.Checked = True Then
            chb_A2_A4_Format_quer.Checked = False
        Else
            chb_A2_A4_Format_hoch.Checked = False
            chb_A2_A4_Format_quer.Checked = True
        End If
        Drucker_Key.Close()
        'Standartwerte und angepasste Werte für Einpassung von A4 auf A3
        Drucker_Key = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        If Drucker_Key.GetValue("A4-A3_BE") = True Then
            chb_BE_A3_A4.Checked = True
        Else
            chb_BE_A3_A4.Checked = False
        End If
        nud_Faktor_A3_A4.Value = Drucker_Key.GetValue("A4-A3_FA")
        If chb_BE_A3_A4.Checked = True Then
            nud_Faktor_A3_A4.Enabled = False
        Else
            nud_Faktor_A3_A4.Enabled = True
        End If
        ' Last pair loaded. Like the others, its landscape box is set only from the negation of
        ' this value.
        chb_A3_A4_Format_hoch.Checked = Drucker_Key.GetValue("A4-A3_Hochformat")
        If chb_A3_A4_Format_hoch.Checked = True Then
            chb_A3_A4_Format_quer.Checked = False
        Else
            chb_A3_A4_Format_hoch.Checked = False
            chb_A3_A4_Format_quer.Checked = True
        End If

        Drucker_Key.Close()
    End Sub

    ''' <summary>
    ''' Each best-fit checkbox has a Click handler that passes its own numeric field to Einpassen.
    ''' Click, unlike CheckedChanged, is not raised when the loaders set Checked in code, which is
    ''' why the loaders set Enabled themselves.
    ''' </summary>
    Private Sub chb_BE_A0_A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A0_A1.Click
        Einpassen(chb_BE_A0_A1, nud_Faktor_A0_A1)
    End Sub

    ''' <summary>
    ''' The clicked box is passed first and its partner second. The landscape handler below swaps
    ''' the order, so whichever box the user touched decides the outcome.
    ''' </summary>
    Private Sub chb_A0_A1_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A1_Format_hoch.Click
        Hochformat_Quer(chb_A0_A1_Format_hoch, chb_A0_A1_Format_quer)
    End Sub

    ''' <summary>
    ''' Mirror of the upright handler: here landscape is the clicked box and upright the partner.
    ''' The same pattern repeats for every pair below.
    ''' </summary>
    Private Sub chb_A0_A1_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A1_Format_quer.Click
        Hochformat_Quer(chb_A0_A1_Format_quer, chb_A0_A1_Format_hoch)
    End Sub

    Private Sub chb_BE_A0_A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A0_A2.Click
        Einpassen(chb_BE_A0_A2, nud_Faktor_A0_A2)
    End Sub

    Private Sub chb_A0_A2_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A2_Format_hoch.Click
        Hochformat_Quer(chb_A0_A2_Format_hoch, chb_A0_A2_Format_quer)
    End Sub

    Private Sub chb_A0_A2_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A2_Format_quer.Click
        Hochformat_Quer(chb_A0_A2_Format_quer, chb_A0_A2_Format_hoch)
    End Sub

    Private Sub chb_BE_A1_A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A1_A2.Click
        Einpassen(chb_BE_A1_A2, nud_Faktor_A1_A2)
    End Sub

    Private Sub chb_A1_A2_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A2_Format_hoch.Click
        Hochformat_Quer(chb_A1_A2_Format_hoch, chb_A1_A2_Format_quer)
    End Sub

    Private Sub chb_A1_A2_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A2_Format_quer.Click
        Hochformat_Quer(chb_A1_A2_Format_quer, chb_A1_A2_Format_hoch)
    End Sub

    Private Sub chb_BE_A0_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A0_A3.Click
        Einpassen(chb_BE_A0_A3, nud_Faktor_A0_A3)
    End Sub

    Private Sub chb_A0_A3_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A3_Format_hoch.Click
        Hochformat_Quer(chb_A0_A3_Format_hoch, chb_A0_A3_Format_quer)
    End Sub

    Private Sub chb_A0_A3_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A3_Format_quer.Click
        Hochformat_Quer(chb_A0_A3_Format_quer, chb_A0_A3_Format_hoch)
    End Sub

    Private Sub chb_BE_A1_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A1_A3.Click
        Einpassen(chb_BE_A1_A3, nud_Faktor_A1_A3)
    End Sub

    Private Sub chb_A1_A3_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A3_Format_hoch.Click
        Hochformat_Quer(chb_A1_A3_Format_hoch, chb_A1_A3_Format_quer)
    End Sub

    Private Sub chb_A1_A3_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A3_Format_quer.Click
        Hochformat_Quer(chb_A1_A3_Format_quer, chb_A1_A3_Format_hoch)
    End Sub

    Private Sub chb_BE_A2_A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A2_A3.Click
        Einpassen(chb_BE_A2_A3, nud_Faktor_A2_A3)
    End Sub

    Private Sub chb_A2_A3_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A2_A3_Format_hoch.Click
        Hochformat_Quer(chb_A2_A3_Format_hoch, chb_A2_A3_Format_quer)
    End Sub

    Private Sub chb_A2_A3_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A2_A3_Format_quer.Click
        Hochformat_Quer(chb_A2_A3_Format_quer, chb_A2_A3_Format_hoch)
    End Sub

    Private Sub chb_BE_A0_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A0_A4.Click
        Einpassen(chb_BE_A0_A4, nud_Faktor_A0_A4)
    End Sub

    Private Sub chb_A0_A4_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A4_Format_hoch.Click
        Hochformat_Quer(chb_A0_A4_Format_hoch, chb_A0_A4_Format_quer)
    End Sub

    Private Sub chb_A0_A4_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A0_A4_Format_quer.Click
        Hochformat_Quer(chb_A0_A4_Format_quer, chb_A0_A4_Format_hoch)
    End Sub

    Private Sub chb_BE_A1_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A1_A4.Click
        Einpassen(chb_BE_A1_A4, nud_Faktor_A1_A4)
    End Sub

    Private Sub chb_A1_A4_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A4_Format_hoch.Click
        Hochformat_Quer(chb_A1_A4_Format_hoch, chb_A1_A4_Format_quer)
    End Sub

    Private Sub chb_A1_A4_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A4_Format_quer.Click
        Hochformat_Quer(chb_A1_A4_Format_quer, chb_A1_A4_Format_hoch)
    End Sub

    Private Sub chb_BE_A2_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A2_A4.Click
        Einpassen(chb_BE_A2_A4, nud_Faktor_A2_A4)
    End Sub

    Private Sub chb_A2_A4_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A2_A4_Format_hoch.Click
        Hochformat_Quer(chb_A2_A4_Format_hoch, chb_A2_A4_Format_quer)
    End Sub

    Private Sub chb_A2_A4_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A2_A4_Format_quer.Click
        Hochformat_Quer(chb_A2_A4_Format_quer, chb_A2_A4_Format_hoch)
    End Sub

    Private Sub chb_BE_A3_A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_BE_A3_A4.Click
        Einpassen(chb_BE_A3_A4, nud_Faktor_A3_A4)
    End Sub

    Private Sub chb_A3_A4_Format_hoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A3_A4_Format_hoch.Click
        Hochformat_Quer(chb_A3_A4_Format_hoch, chb_A3_A4_Format_quer)
    End Sub

    Private Sub chb_A3_A4_Format_quer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A3_A4_Format_quer.Click
        Hochformat_Quer(chb_A3_A4_Format_quer, chb_A3_A4_Format_hoch)
    End Sub

    ''' <summary>
    ''' Parameters are untyped (Object), so Checked and Enabled are resolved by late binding at run
    ''' time, and any pair of controls with those properties is accepted. Example: the user checks
    ''' best fit, Checked is True, and the factor is disabled; unchecking enables it again.
    ''' </summary>
    Private Sub Einpassen(ByVal chb_BE, ByVal nud_Faktor)
        If chb_BE.Checked = True Then
            nud_Faktor.Enabled = False
        Else

            nud_Faktor.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Called from the Click event, which a CheckBox raises after it has already toggled, so
    ''' Checked here is the new state.
    ''' </summary>
    Private Sub Hochformat_Quer(ByVal chb_Angeklickt, ByVal chb_Partner)
        'diese Funktion übernimmt die Auswahl der 2 Layoutmöglichkeiten für die einzelnen Formate
        If chb_Angeklickt.Checked = True Then
            ' The clicked box has just become checked, so the partner is cleared to leave only one
            ' orientation selected.
            chb_Partner.Checked = False
        Else
            ' The clicked box has just been unchecked, so rather than leave neither selected, the
            ' partner is checked. Example: upright is checked and the user clicks upright; it
            ' turns False and landscape becomes True, so clicking the selected box flips the
            ' orientation.
            chb_Angeklickt.Checked = False
            chb_Partner.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Attached to CheckedChanged but empty, so the one-of-two rule for this pair runs only through
    ''' the Click handlers.
    ''' </summary>
    Private Sub chb_A1_A2_Format_quer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A2_Format_quer.CheckedChanged

    End Sub

    ''' <summary>
    ''' Same as above for the upright box of the A1/A2 pair. With no body, it adds nothing to the
    ''' shown selection logic.
    ''' </summary>
    Private Sub chb_A1_A2_Format_hoch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_A1_A2_Format_hoch.CheckedChanged

    End Sub
End Class
