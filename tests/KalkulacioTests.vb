Public Class KalkulacioTests

    Private Shared ReadOnly Fields() As String = {"eminnorm", "gyminnorm", "tminnorm", "elteres", "elmora", "gyakora", "trora", "egykolt"}

    ' Rates 1000, 1200 and 1500, deviation 2, one hour of each, 3702 Ft per person.
    Private Shared Function Filled() As Kalkulacio.Kalkuláció
        Dim form As New Kalkulacio.Kalkuláció()
        form.Show()
        Dim values() As String = {"1000", "1200", "1500", "2", "1", "1", "1", "3702"}
        For n = 0 To Fields.Length - 1
            form.Controls(Fields(n)).Text = values(n)
        Next
        Return form
    End Function

    Private Shared Sub Press(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Shared Function Texts(form As Form) As String
        Return String.Join(",", Fields.Select(Function(name) form.Controls(name).Text))
    End Function

    Private Shared Function Grid(form As Form) As String()
        Dim found As New List(Of String)
        For Each row As DataGridViewRow In CType(form.Controls("tablazat"), DataGridView).Rows
            If Not row.IsNewRow Then found.Add(row.Cells(0).Value & "/" & row.Cells(1).Value & "/" & row.Cells(2).Value)
        Next
        Return found.ToArray()
    End Function

    ' Starts the built program under the display and returns its window's id once it is open and has
    ' settled where Mono places it.
    Private Shared Function Started(ByRef program As Process) As String
        Application.DoEvents() ' lets the other tests' closed forms leave the display first
        program = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Kalkulacio.exe") & """") With {.UseShellExecute = False})
        For attempt = 1 To 60
            Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --pid " & program.Id & " --name Kalkul") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim window = search.StandardOutput.ReadLine()
            search.WaitForExit()
            Threading.Thread.Sleep(500)
            If window <> "" Then Threading.Thread.Sleep(2000)
            If window <> "" OrElse program.HasExited Then Return window
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Start_OpensTheWindow()
        Dim program As Process = Nothing
        Dim window = Started(program)
        Dim running = Not program.HasExited
        If running Then program.Kill()
        Assert.False(String.IsNullOrEmpty(window))
        Assert.True(running)
    End Sub

    <Fact>
    Public Sub Szamolas_ListsEveryExactCombinationInOrder_AndReplacesOnAgain()
        Using form = Filled()
            Press(form, "Button1")
            Press(form, "Button1")
            Assert.Equal({"1000/1200/1502", "1000/1201/1501", "1000/1202/1500", "1001/1200/1501", "1001/1201/1500", "1002/1200/1500"}, Grid(form))
        End Using
    End Sub

    <Fact>
    Public Sub Szamolas_NoExactMatch_LeavesTheGridEmpty()
        Using form = Filled()
            form.Controls("egykolt").Text = "3707"
            Press(form, "Button1")
            Assert.Empty(Grid(form))
        End Using
    End Sub

    ' A field left empty by a clear button, or a fractional one, brings a message, which the timer closes, instead of
    ' a crash or a rounded match.
    <Theory>
    <InlineData("")>
    <InlineData("1.5")>
    Public Sub Szamolas_FieldNotAWholeNumber_ShowsAMessage(hours As String)
        Using form = Filled(), closer As New Timer With {.Interval = 300}
            Dim message As Form = Nothing
            AddHandler closer.Tick, Sub()
                                        message = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(shown) shown IsNot form)
                                        message?.Close()
                                    End Sub
            form.Controls("trora").Text = hours
            closer.Start()
            Press(form, "Button1")
            Assert.NotNull(message)
        End Using
    End Sub

    ' Új számolás előkészítése (Button2) and the left and right Fenti részadatok törlése (Button4, Button5).
    <Theory>
    <InlineData("Button2", ",,,,,,,")>
    <InlineData("Button4", ",,,,1,1,1,3702")>
    <InlineData("Button5", "1000,1200,1500,2,,,,3702")>
    Public Sub ClearButtons_ClearTheirFieldsAndTheGrid(button As String, fieldsAfter As String)
        Using form = Filled()
            Press(form, "Button1")
            Press(form, button)
            Assert.Equal(fieldsAfter, Texts(form))
            Assert.Empty(Grid(form))
        End Using
    End Sub

    ' Button3 is pressed with the mouse at its designed centre, which stays inside the button however Mono scales the form.
    <Fact>
    Public Sub Kilepes_EndsTheProgram()
        Dim program As Process = Nothing
        Dim window = Started(program)
        Process.Start("xdotool", "mousemove --window " & window & " 629 251 click 1").WaitForExit()
        Dim ended = program.WaitForExit(20000)
        If Not ended Then program.Kill()
        Assert.True(ended)
        Assert.Equal(0, program.ExitCode)
    End Sub
End Class
