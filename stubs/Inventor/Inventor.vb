' Platzhalter für Inventor: das CAD-Programm wird nicht nachgebaut. Nur die Typen und Mitglieder,
' die Druckerauswahl aufruft; ein Druckauftrag wird ausgegeben und gemerkt, nicht gedruckt.
Namespace Inventor

    Public Enum DrawingSheetSizeEnum
        kA0DrawingSheetSize
        kA1DrawingSheetSize
        kA2DrawingSheetSize
        kA3DrawingSheetSize
        kA4DrawingSheetSize
    End Enum

    Public Enum PaperSizeEnum
        kPaperSizeA0
        kPaperSizeA1
        kPaperSizeA2
        kPaperSizeA3
        kPaperSizeA4
    End Enum

    Public Enum PrintOrientationEnum
        kPortraitOrientation
        kLandscapeOrientation
    End Enum

    Public Enum PrintScaleModeEnum
        kPrintBestFitScale
        kPrintCustomScale
        kPrintFullScale
    End Enum

    Public Enum PrintRangeEnum
        kPrintCurrentSheet
    End Enum

    Public Class Application
        Public ActiveDocument As Document
    End Class

    Public Class Document
    End Class

    Public Class DrawingDocument
        Inherits Document
        Public ActiveSheet As Sheet
        Public PrintManager As New DrawingPrintManager
    End Class

    Public Class Sheet
        Public Size As DrawingSheetSizeEnum
    End Class

    Public Class DrawingPrintManager
        ' Alle abgeschickten Aufträge mit ihren Einstellungen (für die Tests)
        Public Shared Auftraege As New List(Of DrawingPrintManager)

        Public Printer As String
        Public PaperSize As PaperSizeEnum
        Public Orientation As PrintOrientationEnum
        Public ScaleMode As PrintScaleModeEnum
        Public Scale As Double
        Public NumberOfCopies As Integer
        Public PrintRange As PrintRangeEnum

        Public Sub SubmitPrint()
            Dim Auftrag As String = String.Format(Globalization.CultureInfo.InvariantCulture,
                "Druckauftrag: Drucker={0}; Papier={1}; Ausrichtung={2}; Modus={3}; Faktor={4}; Exemplare={5}; Bereich={6}",
                Printer, PaperSize, Orientation, ScaleMode, Scale, NumberOfCopies, PrintRange)
            ' Inventor's SubmitPrint sends the job to the printer, but this stub stores a shallow
            ' copy of the manager. Settings changed later on the same manager therefore leave
            ' earlier entries unchanged.
            Auftraege.Add(MemberwiseClone())
            Console.WriteLine(Auftrag)
        End Sub
    End Class

End Namespace
