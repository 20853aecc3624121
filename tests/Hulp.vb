Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds Form4 as the program does and reaches its private handlers and timer ticks.
''' </summary>
Module Hulp

    ' Form4 shown in the given language, so Form4_Load has run.
    Function NieuwForm4(Optional ByVal taal As Integer = 1) As Form4
        Module1.taal = taal
        Dim f As New Form4
        f.Show()
        Return f
    End Function

    ' Calls a private handler of the form, such as "Timer1_Tick" or "hsb_mb_ld_Scroll".
    Sub Roep(ByVal f As Form, ByVal naam As String)
        Dim m As MethodInfo = f.GetType().GetMethod(naam, BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim e As EventArgs = EventArgs.Empty
        If m.GetParameters()(1).ParameterType Is GetType(ScrollEventArgs) Then e = New ScrollEventArgs(ScrollEventType.EndScroll, 0)
        m.Invoke(f, New Object() {Nothing, e})
    End Sub

End Module
