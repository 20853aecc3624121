''' <summary>
''' Runs the program's real entry point with a language code and "help", and uses an
''' Application.Idle handler to capture Form4's state once it is open. The handler then closes the
''' open forms so Main can return, and the assertions check the captured values.
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData("nl", "Koelen", GetType(Form5))>
    <InlineData("en", "Cool", GetType(Form6))>
    <InlineData("de", "Kühlen", GetType(Form7))>
    Sub Start_opent_Form4_in_de_gekozen_taal_met_het_helpvenster(ByVal taalcode As String, ByVal koelen As String, ByVal help As Type)
        Dim items3 As New List(Of String), aantal_wtw As Integer = -1, titel As String = "", helpOpen As Boolean
        Dim sluit As EventHandler = Sub()
                                        Dim f As Form4 = Application.OpenForms.OfType(Of Form4)().FirstOrDefault()
                                        ' aantal_wtw starts at -1 and is set on the first capture,
                                        ' so later Idle events return at once.
                                        If f Is Nothing OrElse aantal_wtw >= 0 Then Return
                                        For Each item In f.Cbo_unit3.Items : items3.Add(CStr(item)) : Next
                                        aantal_wtw = f.Cbo_wtw_k.Items.Count
                                        titel = f.Text
                                        helpOpen = Application.OpenForms.Cast(Of Form)().Any(Function(v) v.GetType() Is help)
                                        ' ToList copies the collection first, because closing a
                                        ' form removes it from OpenForms during the loop.
                                        For Each v In Application.OpenForms.Cast(Of Form)().ToList() : v.Close() : Next
                                    End Sub
        AddHandler Application.Idle, sluit
        Try
            Module1.Main(New String() {taalcode, "help"})
        Finally
            ' Removed in Finally so the handler cannot fire in later tests, even if Main throws.
            RemoveHandler Application.Idle, sluit
        End Try

        Assert.Equal(7, items3.Count)
        Assert.Equal(koelen, items3(0))
        Assert.Equal(9, aantal_wtw)
        Assert.Contains(" 0  M", titel)
        Assert.Contains("1013 mBar", titel)
        Assert.True(helpOpen)
    End Sub

End Class
