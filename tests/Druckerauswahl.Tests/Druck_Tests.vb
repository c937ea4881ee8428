Imports Inventor

''' <summary>
''' Each test registers a fake Inventor with a drawing, writes registry values and clicks the main
''' window. It then checks the jobs the stub recorded in DrawingPrintManager.Auftraege, in the order
''' they were submitted.
''' </summary>
Public Class Druck_Tests
    Inherits Programm
    ''' <summary>
    ''' The sheet is kept as a field so a test can change its size after the window has started; the
    ''' next print click then sees the new size.
    ''' </summary>
    Dim oSheet As New Sheet

    ' Inventor mit einer Zeichnung der Größe Blatt; die Werte kommen nach dem ersten Start in die Registry
    Private Function Vorbereiten(ByVal Blatt As DrawingSheetSizeEnum, ByVal ParamArray Werte() As Object) As Form
        oSheet.Size = Blatt
        Dim oDrawDoc As New DrawingDocument
        oDrawDoc.ActiveSheet = oSheet
        Dim oApp As New Inventor.Application
        oApp.ActiveDocument = oDrawDoc
        ' This must come first, because from here on
        ' Marshal.GetActiveObject("Inventor.Application") returns oApp.
        Start.Anmelden(oApp)
        Dim Fenster = Starten()
        ' Setzen opens the key without creating it, and the Programm constructor deleted the key,
        ' so this only works after Starten has created it again.
        Setzen(Werte)
        ' The registry is read again so that the values written after the start reach the window.
        Hauptfenster().Drucker_aus_Reg_Auslesen()
        Return Fenster
    End Function

    Private Shared Sub Pruefen(ByVal Nummer As Integer, ByVal Drucker As String, ByVal Papier As PaperSizeEnum, ByVal Ausrichtung As PrintOrientationEnum, ByVal Modus As PrintScaleModeEnum, ByVal Faktor As Double)
        ' Nummer is the zero-based position in submission order; NumberOfCopies is not checked
        ' here.
        Dim Auftrag = DrawingPrintManager.Auftraege(Nummer)
        Assert.Equal(Drucker, Auftrag.Printer)
        Assert.Equal(Papier, Auftrag.PaperSize)
        Assert.Equal(Ausrichtung, Auftrag.Orientation)
        Assert.Equal(Modus, Auftrag.ScaleMode)
        Assert.Equal(Faktor, Auftrag.Scale)
        Assert.Equal(PrintRangeEnum.kPrintCurrentSheet, Auftrag.PrintRange)
    End Sub

    <Fact>
    Public Sub Groesseres_Blatt_nach_Konfiguration_des_Paares()
        ' Only the pair A4-A0 is configured (factor 0.3, portrait, best fit off), so the A3 job
        ' expects the default pair settings of best fit and landscape. The A4 job ignores BE_A4
        ' and A4_Format_hoch because the sheet is larger than A4.
        Dim Fenster = Vorbereiten(DrawingSheetSizeEnum.kA0DrawingSheetSize, "A3-Drucker", "Laser", "A4-Drucker", "Klein",
                                  "A4-A0_BE", False, "A4-A0_FA", 0.3D, "A4-A0_Hochformat", True, "BE_A4", True, "A4_Format_hoch", False)
        Klick(Fenster, "chb_A3")
        Klick(Fenster, "cb_Drucken")
        Klick(Fenster, "chb_A4")
        Klick(Fenster, "cb_Drucken")
        Assert.Equal(2, DrawingPrintManager.Auftraege.Count)
        Pruefen(0, "Laser", PaperSizeEnum.kPaperSizeA3, PrintOrientationEnum.kLandscapeOrientation, PrintScaleModeEnum.kPrintBestFitScale, 1)
        Pruefen(1, "Klein", PaperSizeEnum.kPaperSizeA4, PrintOrientationEnum.kPortraitOrientation, PrintScaleModeEnum.kPrintCustomScale, 0.3)
    End Sub

    <Fact>
    Public Sub Gleiches_oder_kleineres_Blatt_nach_Druckerauswahl()
        Dim Fenster = Vorbereiten(DrawingSheetSizeEnum.kA3DrawingSheetSize, "A3-Drucker", "Laser", "Modell-A3", True)
        Feld(Fenster, "nud_Anzahl_Blaetter").Value = 2
        Klick(Fenster, "chb_A3")
        Klick(Fenster, "cb_Drucken")
        ' No re-read follows, so the test expects the next print click to read Modell-A3,
        ' Faktor_A3 and A3_Format_hoch by itself.
        Setzen("Modell-A3", False, "Faktor_A3", 0.5D, "A3_Format_hoch", True)
        Klick(Fenster, "cb_Drucken")
        ' Faktor_A3 is still 0.5, so job 2 expects best fit to win over the factor. The now
        ' smaller A4 sheet still goes to the chosen A3 printer on A3 paper.
        Setzen("BE_A3", True)
        oSheet.Size = DrawingSheetSizeEnum.kA4DrawingSheetSize
        Klick(Fenster, "cb_Drucken")
        Assert.Equal(3, DrawingPrintManager.Auftraege.Count)
        Pruefen(0, "Laser", PaperSizeEnum.kPaperSizeA3, PrintOrientationEnum.kLandscapeOrientation, PrintScaleModeEnum.kPrintFullScale, 1)
        Pruefen(1, "Laser", PaperSizeEnum.kPaperSizeA3, PrintOrientationEnum.kPortraitOrientation, PrintScaleModeEnum.kPrintCustomScale, 0.5)
        Pruefen(2, "Laser", PaperSizeEnum.kPaperSizeA3, PrintOrientationEnum.kPortraitOrientation, PrintScaleModeEnum.kPrintBestFitScale, 1)
        Assert.Equal(2, DrawingPrintManager.Auftraege(0).NumberOfCopies)
    End Sub

    <Fact>
    Public Sub Automatik_druckt_auf_dem_Format_des_Blattes()
        Dim Fenster = Vorbereiten(DrawingSheetSizeEnum.kA2DrawingSheetSize, "A2-Drucker", "Plotter", "A3-Drucker", "Laser", "BE_A2", True)
        Klick(Fenster, "chb_A3")
        ' Automatik replaces the A3 choice, so the job goes to the A2 printer on A2 paper, with
        ' best fit taken from BE_A2.
        Klick(Fenster, "chb_Automatik")
        Klick(Fenster, "cb_Drucken")
        Assert.Equal(1, DrawingPrintManager.Auftraege.Count)
        Pruefen(0, "Plotter", PaperSizeEnum.kPaperSizeA2, PrintOrientationEnum.kLandscapeOrientation, PrintScaleModeEnum.kPrintBestFitScale, 1)
    End Sub

    <Fact>
    Public Sub PDF_zusaetzlich_auf_dem_PDF_Drucker()
        Dim Fenster = Vorbereiten(DrawingSheetSizeEnum.kA2DrawingSheetSize, "A3-Drucker", "Laser", "PDF-Drucker", "PDF")
        Klick(Fenster, "chb_A3")
        Klick(Fenster, "chb_PDF")
        Klick(Fenster, "cb_Drucken")
        ' The PDF job comes second and keeps the sheet's own A2 paper, while the normal job
        ' follows the A3 choice.
        Assert.Equal(2, DrawingPrintManager.Auftraege.Count)
        Pruefen(0, "Laser", PaperSizeEnum.kPaperSizeA3, PrintOrientationEnum.kLandscapeOrientation, PrintScaleModeEnum.kPrintBestFitScale, 1)
        Pruefen(1, "PDF", PaperSizeEnum.kPaperSizeA2, PrintOrientationEnum.kLandscapeOrientation, PrintScaleModeEnum.kPrintBestFitScale, 1)
    End Sub

    <Fact>
    Public Sub Ohne_Drucker_kein_Auftrag_sondern_die_Frage()
        Dim Fenster = Vorbereiten(DrawingSheetSizeEnum.kA3DrawingSheetSize)
        ' Die Frage mit Ja beantworten, sobald sie offen ist
        Dim Uhr As New Timer With {.Interval = 100}
        AddHandler Uhr.Tick, Sub()
                                 Dim Frage = System.Windows.Forms.Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Drucker nicht vorhanden")
                                 If Frage Is Nothing Then Return
                                 Uhr.Stop()
                                 Frage.Controls.OfType(Of Button).First(Function(b) b.Text.Contains("Yes")).PerformClick()
                             End Sub
        Uhr.Start()
        Klick(Fenster, "chb_A3")
        Klick(Fenster, "cb_Drucken")
        Assert.Empty(DrawingPrintManager.Auftraege)
        ' Answering Yes is expected to open the printer selection rather than send any job.
        Assert.NotNull(Offen("Drucker_Auswahl"))
    End Sub
End Class
