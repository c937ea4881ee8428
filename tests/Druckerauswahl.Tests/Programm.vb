' Startet die Fenster so, wie das Programm sie verbindet (Standardinstanzen von My.Forms),
' jeweils mit leerem Registry-Schlüssel, und bedient sie wie ein Benutzer.
Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit creates one instance per test and disposes it afterwards. Tests run one at a time because
''' they share the registry key, the static job list and the default form instances.
''' </summary>
Public MustInherit Class Programm
    Implements IDisposable

    Protected Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software\AW_Drucker", False)
        Inventor.DrawingPrintManager.Auftraege.Clear()
    End Sub

    ' Die Standardinstanz, die auch Drucker_Auswahl nach dem Speichern auffrischt
    Protected Shared Function Hauptfenster() As Druckerauswahl.Hauptfenster
        ' My.MyProject and its Forms property are not public, so reflection is used to reach the
        ' default instance from the test assembly.
        Dim MyProject = GetType(Druckerauswahl.Hauptfenster).Assembly.GetType("Druckerauswahl.My.MyProject")
        Dim Forms = MyProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return Forms.GetType.GetProperty("Hauptfenster").GetValue(Forms)
    End Function

    Protected Shared Function Starten() As Form
        Dim Fenster As Form = Hauptfenster()
        Fenster.Show()
        Return Fenster
    End Function

    ' Werte paarweise (Name, Wert) in HKCU\Software\AW_Drucker schreiben
    Protected Shared Sub Setzen(ByVal ParamArray Werte() As Object)
        Dim Schluessel = Registry.CurrentUser.OpenSubKey("Software\AW_Drucker", True)
        For i = 0 To Werte.Length - 1 Step 2
            ' Names sit at even positions and values at odd positions, so an odd count fails on
            ' the last name. If the key is missing, Schluessel is Nothing.
            Schluessel.SetValue(Werte(i), Werte(i + 1))
        Next
        Schluessel.Close()
    End Sub

    Protected Shared Function Offen(ByVal Name As String) As Form
        ' Pending messages are processed first so that forms just opened or closed are accounted
        ' for; a form that is not open gives Nothing.
        Application.DoEvents()
        Return Application.OpenForms(Name)
    End Function

    Protected Shared Function Feld(ByVal Fenster As Form, ByVal Name As String) As Object
        ' Nested controls are searched too, and a missing name throws instead of returning
        ' Nothing.
        Return Fenster.Controls.Find(Name, True)(0)
    End Function

    ' Mausklick: schaltet Kästchen und Optionsfelder um und löst Click aus
    Protected Shared Sub Klick(ByVal Fenster As Form, ByVal Name As String)
        Dim Element As Control = Feld(Fenster, Name)
        ' OnClick is protected, so it is called through reflection on the control's own type.
        Element.GetType.GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Element, New Object() {EventArgs.Empty})
    End Sub

    Protected Shared Sub Doppelklick(ByVal Fenster As Form, ByVal Name As String)
        Dim Element As Control = Feld(Fenster, Name)
        Element.GetType.GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Element, New Object() {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form removes it from OpenForms
        ' during the loop.
        For Each Fenster As Form In Application.OpenForms.Cast(Of Form).ToList
            Fenster.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
