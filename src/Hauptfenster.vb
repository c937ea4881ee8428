''' <summary>
''' Prints the active sheet of the running Inventor drawing to printers whose names and scaling
''' settings are stored under HKCU\Software\AW_Drucker, with an optional extra print to a PDF
''' printer. On load the key is created with defaults if it is absent, and the printer names are
''' copied into labels; the print paths then read these labels rather than the registry. The print
''' button goes either through Automatik_Drucken, which picks the paper from the sheet size, or
''' through the checked format box. Both routes end in Angepasst_Drucken, which reads scale and
''' orientation, and then in Drucken, which submits the job. The Inventor fields are shared state:
''' oSheet and oDrawDoc must be set before Angepasst_Drucken or Drucken runs.
''' </summary>
Public Class Hauptfenster

    ''' <summary>
    ''' Reused by every registry method: each one opens it, reads or writes, and closes it again, so
    ''' no method relies on it staying open.
    ''' </summary>
    Dim Drucker_Key As Microsoft.Win32.RegistryKey
    'Inventor Variablen
    Dim oInventorApp As Inventor.Application
    Dim oDoc As Inventor.Document
    Dim oDrawDoc As Inventor.DrawingDocument
    Dim oSheet As Inventor.Sheet
    Dim Drucker_nicht_Vorhanden As MsgBoxResult

    Public Sub New()
        InitializeComponent()
        ' cb_Drucken_Click_1 has no Handles clause, so this line is its only link to the button;
        ' without it the print button does nothing.
        AddHandler cb_Drucken.Click, AddressOf cb_Drucken_Click_1
    End Sub

    Private Sub Hauptfenster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Beim ersten Start die Reg Einträge erstellen
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker")
        ' OpenSubKey returns Nothing when the key does not exist, which is taken as the first
        ' start; otherwise the read-only handle was only a probe and is closed at once.
        If Drucker_Key Is Nothing Then
            Regeintraege_erstellen()
        Else
            Drucker_Key.Close()
        End If
        ' Runs after the key is created, so the key that Drucker_aus_Reg_Auslesen opens exists
        ' here.
        Drucker_aus_Reg_Auslesen()
    End Sub

#Region "  Checkboxen Gleichzeitig Abwählen "
    ''' <summary>
    ''' The boxes A0 to A4 and Automatik act as one choice: each handler unchecks the others, and
    ''' setting the clicked box False and then True leaves it checked whatever the click toggled, so
    ''' a click never clears the selection. chb_PDF is not part of this group.
    ''' </summary>
    Private Sub chb_A0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_A0.Click
        chb_A0.Checked = False
        chb_A0.Checked = True
        chb_A1.Checked = False
        chb_A2.Checked = False
        chb_A3.Checked = False
        chb_A4.Checked = False
        chb_Automatik.Checked = False
    End Sub
    Private Sub chb_A1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_A1.Click
        chb_A1.Checked = False
        chb_A0.Checked = False
        chb_A1.Checked = True
        chb_A2.Checked = False
        chb_A3.Checked = False
        chb_A4.Checked = False
        chb_Automatik.Checked = False


    End Sub
    Private Sub chb_A2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_A2.Click
        chb_A2.Checked = False
        chb_A0.Checked = False
        chb_A1.Checked = False
        chb_A2.Checked = True
        chb_A3.Checked = False
        chb_A4.Checked = False
        chb_Automatik.Checked = False
    End Sub
    Private Sub chb_A3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_A3.Click
        chb_A3.Checked = False
        chb_A0.Checked = False
        chb_A1.Checked = False
        chb_A2.Checked = False
        chb_A3.Checked = True
        chb_A4.Checked = False
        chb_Automatik.Checked = False
    End Sub
    Private Sub chb_A4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_A4.Click
        chb_A4.Checked = False
        chb_A0.Checked = False
        chb_A1.Checked = False
        chb_A2.Checked = False
        chb_A3.Checked = False
        chb_A4.Checked = True
        chb_Automatik.Checked = False
    End Sub
    Private Sub chb_Automatik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_Automatik.Click

        chb_A0.Checked = False
        chb_A1.Checked = False
        chb_A2.Checked = False
        chb_A3.Checked = False
        chb_A4.Checked = False
        ' Checking Automatik clears every fixed format, so cb_Drucken_Click_1 takes the sheet-size
        ' route.
        chb_Automatik.Checked = True

    End Sub
#End Region

#Region "Checken ob Drucker installiert sind"
    Public Sub Drucker_aus_Reg_Auslesen()

        'Registrybeinträge lesen
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        ' GetValue returns the stored string, or Nothing if the value is missing; the print paths
        ' take printer names from these labels, not from the registry.
        lbl_A0_Drucker.Text = Drucker_Key.GetValue("A0-Drucker")
        lbl_A1_Drucker.Text = Drucker_Key.GetValue("A1-Drucker")
        lbl_A2_Drucker.Text = Drucker_Key.GetValue("A2-Drucker")
        lbl_A3_Drucker.Text = Drucker_Key.GetValue("A3-Drucker")
        lbl_A4_Drucker.Text = Drucker_Key.GetValue("A4-Drucker")
        lbl_PDF_Drucker.Text = Drucker_Key.GetValue("PDF-Drucker")
        Drucker_Key.Close()

    End Sub
#End Region

#Region " Automatik "
    ''' <summary>
    ''' Sends the active sheet to the PDF printer at its own paper size with best fit, whatever the
    ''' format boxes say; it fetches the Inventor objects itself, so it does not depend on an
    ''' earlier print step.
    ''' </summary>
    Public Sub Automatik_PDF()
        'Automatikdruck mit PDF Zusatzdruck
        oInventorApp = System.Runtime.InteropServices.Marshal.GetActiveObject("Inventor.Application")
        oDoc = oInventorApp.ActiveDocument
        oDrawDoc = oInventorApp.ActiveDocument
        oSheet = oDrawDoc.ActiveSheet
        ' Any size other than A0 to A4 matches no case and prints nothing.
        Select Case oSheet.Size
            '######### A0 #########
            Case Inventor.DrawingSheetSizeEnum.kA0DrawingSheetSize
                Drucken(lbl_PDF_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA0, Inventor.PrintOrientationEnum.kLandscapeOrientation, 1.0, Inventor.PrintScaleModeEnum.kPrintBestFitScale)
                '######### A1 #########
            Case Inventor.DrawingSheetSizeEnum.kA1DrawingSheetSize
                Drucken(lbl_PDF_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA1, Inventor.PrintOrientationEnum.kLandscapeOrientation, 1.0, Inventor.PrintScaleModeEnum.kPrintBestFitScale)
                '######### A2 #########
            Case Inventor.DrawingSheetSizeEnum.kA2DrawingSheetSize
                Drucken(lbl_PDF_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA2, Inventor.PrintOrientationEnum.kLandscapeOrientation, 1.0, Inventor.PrintScaleModeEnum.kPrintBestFitScale)
                '######### A3 #########
            Case Inventor.DrawingSheetSizeEnum.kA3DrawingSheetSize
                Drucken(lbl_PDF_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA3, Inventor.PrintOrientationEnum.kLandscapeOrientation, 1.0, Inventor.PrintScaleModeEnum.kPrintBestFitScale)
                '######### A4 #########
            Case Inventor.DrawingSheetSizeEnum.kA4DrawingSheetSize
                ' A4 alone is printed in portrait; A0 to A3 go out in landscape.
                Drucken(lbl_PDF_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA4, Inventor.PrintOrientationEnum.kPortraitOrientation, 1.0, Inventor.PrintScaleModeEnum.kPrintBestFitScale)
        End Select
    End Sub

    ''' <summary>
    ''' Each case passes a paper size equal to the sheet size, so in Angepasst_Drucken the sheet is
    ''' never larger than the paper and the Drucker_Auswahl settings for that format apply.
    ''' </summary>
    Public Sub Automatik_Drucken()
        'Automatikdruck
        oInventorApp = System.Runtime.InteropServices.Marshal.GetActiveObject("Inventor.Application")
        oDoc = oInventorApp.ActiveDocument
        oDrawDoc = oInventorApp.ActiveDocument
        oSheet = oDrawDoc.ActiveSheet
        Select Case oSheet.Size
            '######### A0 #########
            Case Inventor.DrawingSheetSizeEnum.kA0DrawingSheetSize
                Angepasst_Drucken(lbl_A0_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA0)
                '######### A1 #########
            Case Inventor.DrawingSheetSizeEnum.kA1DrawingSheetSize
                Angepasst_Drucken(lbl_A1_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA1)
                '######### A2 #########
            Case Inventor.DrawingSheetSizeEnum.kA2DrawingSheetSize
                Angepasst_Drucken(lbl_A2_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA2)
                '######### A3 #########
            Case Inventor.DrawingSheetSizeEnum.kA3DrawingSheetSize
                Angepasst_Drucken(lbl_A3_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA3)
                '######### A4 #########
            Case Inventor.DrawingSheetSizeEnum.kA4DrawingSheetSize
                Angepasst_Drucken(lbl_A4_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA4)
            ' Sheet sizes outside A0 to A4 fall through here and print nothing.
            Case Else
        End Select
    End Sub
#End Region

#Region " Drucken "
    Private Sub cb_Drucken_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Automatik takes precedence over the format boxes; the PDF step below runs in either case
        ' when chb_PDF is checked.
        If chb_Automatik.Checked = True Then
            Automatik_Drucken()
        ElseIf chb_A1.Checked = True Or chb_A2.Checked = True Or chb_A3.Checked = True Or chb_A4.Checked = True Then
            'Gewähltes Format
            oInventorApp = System.Runtime.InteropServices.Marshal.GetActiveObject("Inventor.Application")
            oDoc = oInventorApp.ActiveDocument
            oDrawDoc = oInventorApp.ActiveDocument
            oSheet = oDrawDoc.ActiveSheet
            ' After a format click only one of these boxes is checked, so normally one call fires;
            ' the chosen paper may be smaller than the sheet, which is the case that uses the
            ' Konfiguration settings.
            If chb_A1.Checked = True Then Angepasst_Drucken(lbl_A1_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA1)
            If chb_A2.Checked = True Then Angepasst_Drucken(lbl_A2_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA2)
            If chb_A3.Checked = True Then Angepasst_Drucken(lbl_A3_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA3)
            If chb_A4.Checked = True Then Angepasst_Drucken(lbl_A4_Drucker.Text, Inventor.PaperSizeEnum.kPaperSizeA4)
        End If
        'PDF zusätzlich
        If chb_PDF.Checked = True Then
            ' Runs even when no paper print happened, because it sets up the Inventor objects
            ' itself.
            Automatik_PDF()
        End If
    End Sub

    ''' <summary>
    ''' Prints the active sheet on paper Papier with the settings from the registry: a larger sheet
    ''' with its Konfiguration pair (paper first, A3-A0), otherwise with the Drucker_Auswahl settings.
    ''' </summary>
    Public Sub Angepasst_Drucken(ByVal Drucker As String, ByVal Papier As Inventor.PaperSizeEnum)
        'Blatt und Papier als A0 bis A4
        Dim Blatt As String = Mid(oSheet.Size.ToString, 2, 2)
        ' Blatt takes characters 2 and 3 of the enum name, so kA0DrawingSheetSize gives "A0";
        ' Format takes characters 11 and 12, so kPaperSizeA3 gives "A3".
        Dim Format As String = Mid(Papier.ToString, 11, 2)
        ' Defaults are landscape and custom scale at factor 1.0; each branch below overrides only
        ' what its registry values ask for.
        Dim Ausrichtung As Inventor.PrintOrientationEnum = Inventor.PrintOrientationEnum.kLandscapeOrientation
        Dim Modus As Inventor.PrintScaleModeEnum = Inventor.PrintScaleModeEnum.kPrintCustomScale
        Dim Faktor As Double = 1.0
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        ' Like "A#" rejects non-A sheet names, for example kADrawingSheetSize, which gives "AD".
        ' The text comparison works because a smaller digit means a larger sheet: an A0 sheet on
        ' A3 paper gives "A0" < "A3", so the keys "A3-A0_BE", "A3-A0_FA" and "A3-A0_Hochformat"
        ' are built paper first. An equal sheet, such as A3 on A3, goes to the Else branch.
        If Blatt Like "A#" And Blatt < Format Then
            'Größeres Blatt einpassen
            If Drucker_Key.GetValue(Format & "-" & Blatt & "_BE") = True Then
                Modus = Inventor.PrintScaleModeEnum.kPrintBestFitScale
            Else
                ' A missing _FA value converts to 0.
                Faktor = Drucker_Key.GetValue(Format & "-" & Blatt & "_FA")
            End If
            If Drucker_Key.GetValue(Format & "-" & Blatt & "_Hochformat") = True Then
                Ausrichtung = Inventor.PrintOrientationEnum.kPortraitOrientation
            End If
        Else
            'Einstellungen aus der Drucker_Auswahl
            If Drucker_Key.GetValue("Modell-" & Format) = True Then
                Modus = Inventor.PrintScaleModeEnum.kPrintFullScale
            ElseIf Drucker_Key.GetValue("BE_" & Format) = True Then
                Modus = Inventor.PrintScaleModeEnum.kPrintBestFitScale
            Else
                Faktor = Drucker_Key.GetValue("Faktor_" & Format)
            End If
            If Drucker_Key.GetValue(Format & "_Format_hoch") = True Then
                Ausrichtung = Inventor.PrintOrientationEnum.kPortraitOrientation
            End If
        End If
        ' Closed before printing, so the handle is not held while the job and any dialog run.
        Drucker_Key.Close()
        Drucken(Drucker, Papier, Ausrichtung, Faktor, Modus)
    End Sub

    Public Sub Drucken(ByVal Drucker As String, ByVal Papier As Inventor.PaperSizeEnum, ByVal Ausrichtung As Inventor.PrintOrientationEnum, ByVal Faktor As Double, ByVal Modus As Inventor.PrintScaleModeEnum)
        'Kein Drucker für dieses Format eingestellt
        If Drucker = "" Then
            Drucker_nicht_Vorhanden = MsgBox("Für dieses Format ist kein Drucker eingestellt. Druckerauswahl öffnen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Drucker nicht vorhanden")
            If Drucker_nicht_Vorhanden = MsgBoxResult.Yes Then
                Drucker_Auswahl.Show()
            End If
            Exit Sub
        End If
        'Druckeinstellungen setzen und Drucken
        Dim oPrintMgr As Inventor.DrawingPrintManager = oDrawDoc.PrintManager
        oPrintMgr.Printer = Drucker
        oPrintMgr.PaperSize = Papier
        oPrintMgr.Orientation = Ausrichtung
        oPrintMgr.ScaleMode = Modus
        oPrintMgr.Scale = Faktor
        oPrintMgr.NumberOfCopies = nud_Anzahl_Blaetter.Value
        oPrintMgr.PrintRange = Inventor.PrintRangeEnum.kPrintCurrentSheet
        oPrintMgr.SubmitPrint()
    End Sub
#End Region

#Region " Drucker Konfig öffnen bzw. befüllen "
    Private Sub GroupBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.DoubleClick
        ' Opens the form for the sheet-larger-than-paper pairs, whose keys look like "A3-A0_BE".
        Konfiguration.Show()
    End Sub
    Private Sub GroupBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.DoubleClick
        ' The same form that Drucken offers when a printer name is empty.
        Drucker_Auswahl.Show()
    End Sub

    Private Sub Regeintraege_erstellen()
        'Reg Einträge Erstellen
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        ' CreateSubKey returns the new key, which is closed at once; it is then reopened by path
        ' for writing.
        Drucker_Key.CreateSubKey("AW_Drucker").Close()
        Drucker_Key.Close()
        'Dann die Einträge setzen
        Drucker_Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        Drucker_Key.SetValue("A0-Drucker", "")
        Drucker_Key.SetValue("A1-Drucker", "")
        Drucker_Key.SetValue("A2-Drucker", "")
        Drucker_Key.SetValue("A3-Drucker", "")
        Drucker_Key.SetValue("A4-Drucker", "")
        Drucker_Key.SetValue("PDF-Drucker", "")
        'Standartwerte für die Konfiguration: Beste Einpassung
        Drucker_Key.SetValue("A1-A0_BE", True)
        Drucker_Key.SetValue("A2-A0_BE", True)
        Drucker_Key.SetValue("A2-A1_BE", True)
        Drucker_Key.SetValue("A3-A0_BE", True)
        Drucker_Key.SetValue("A3-A1_BE", True)
        Drucker_Key.SetValue("A3-A2_BE", True)
        Drucker_Key.SetValue("A4-A0_BE", True)
        Drucker_Key.SetValue("A4-A1_BE", True)
        Drucker_Key.SetValue("A4-A2_BE", True)
        Drucker_Key.SetValue("A4-A3_BE", True)
        Drucker_Key.Close()
    End Sub
#End Region

End Class
