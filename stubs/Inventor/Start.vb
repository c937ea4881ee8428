' Platzhalter für Inventor: spielt das laufende Inventor mit einer offenen Zeichnung und startet
' Druckerauswahl im selben Prozess. Aufruf: Inventor.exe <Blattgröße A0..A4> <Pfad zu Druckerauswahl.exe>
Imports HarmonyLib

Namespace Inventor

    Public Module Start
        Dim Laufendes_Inventor As Application
        Dim Gepatcht As Boolean

        <STAThread()>
        Public Sub Main(ByVal args() As String)
            Dim Groesse As String = args(0)
            If Groesse Like "[Aa]#" Then Groesse = "k" & Groesse.ToUpper & "DrawingSheetSize"
            Dim oSheet As New Sheet
            oSheet.Size = [Enum].Parse(GetType(DrawingSheetSizeEnum), Groesse, True)
            Dim oDrawDoc As New DrawingDocument
            oDrawDoc.ActiveSheet = oSheet
            Dim oApp As New Application
            oApp.ActiveDocument = oDrawDoc
            Anmelden(oApp)
            AppDomain.CurrentDomain.ExecuteAssembly(args(1))
        End Sub

        ' Meldet oApp als laufendes "Inventor.Application" an: Marshal.GetActiveObject liefert es dann
        Public Sub Anmelden(ByVal oApp As Application)
            Laufendes_Inventor = oApp
            If Gepatcht Then Return
            Dim Original = GetType(Runtime.InteropServices.Marshal).GetMethod("GetActiveObject", New Type() {GetType(String)})
            Dim Harmony As New Harmony("Inventor.Platzhalter")
            Harmony.Patch(Original, New HarmonyMethod(GetType(Start).GetMethod("GetActiveObject_Vorher", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)))
            Gepatcht = True
        End Sub

        ''' <summary>
        ''' This is a Harmony prefix: returning False skips the real GetActiveObject, which searches
        ''' the COM running object table. Other ProgIDs, or the case where nothing is registered,
        ''' still reach the real method.
        ''' </summary>
        Private Function GetActiveObject_Vorher(ByVal __0 As String, ByRef __result As Object) As Boolean
            If __0 <> "Inventor.Application" OrElse Laufendes_Inventor Is Nothing Then Return True
            __result = Laufendes_Inventor
            Return False
        End Function
    End Module

End Namespace
