Imports System.Reflection

' Drives a form as a user does: the bar is moved and raises its own Scroll event, the timer raises
' its own Tick, so the form's Handles clauses run as in the program.
Friend Module Bedienung
    Private Const Verborgen As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Sub Schieben(ByVal bar As ScrollBar, ByVal wert As Integer)
        bar.Value = wert
        GetType(ScrollBar).GetMethod("OnScroll", Verborgen).Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, wert)})
    End Sub

    Sub Ticken(ByVal uhr As Timer, Optional ByVal anzahl As Integer = 1)
        For i = 1 To anzahl
            GetType(Timer).GetMethod("OnTick", Verborgen).Invoke(uhr, {EventArgs.Empty})
        Next
    End Sub

    ' A value the form keeps in a private field.
    Function Feld(ByVal f As Form, ByVal name As String) As Object
        Return f.GetType().GetField(name, Verborgen).GetValue(f)
    End Function
End Module
