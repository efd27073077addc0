''' <summary>
''' Keys reach Form1's hook through the user32 stand-in, which reads them from standard input.
''' </summary>
Public Class KeyTests

    ' Standard input for the stand-in: lines that a test adds while the form runs.
    Private Class KeyFeed
        Inherits IO.TextReader

        Public ReadOnly Lines As New Collections.Concurrent.BlockingCollection(Of String)

        Public Overrides Function ReadLine() As String
            Dim line As String = Nothing
            Return If(Lines.TryTake(line, Threading.Timeout.Infinite), line, Nothing)
        End Function
    End Class

    ' Opens the form with the given rows, puts the caret in a text box of its own, presses the keys and
    ' returns what was typed there.
    Private Function Typed(ByVal keys() As String, ByVal expectedLength As Integer, ByVal ParamArray rows()() As Object) As String
        Dim feed As New KeyFeed()
        Console.SetIn(feed)
        Try
            Using form As Form1 = OpenForm(rows)
                Dim target As New TextBox With {.Top = 280}
                form.Controls.Add(target)
                target.Focus()
                Pump(Function() target.Focused)
                For Each key As String In keys
                    feed.Lines.Add(key)
                Next
                Pump(Function() target.Text.Length >= expectedLength)
                Pump(Function() False, 500)
                Return target.Text
            End Using
        Finally
            feed.Lines.CompleteAdding()
            Console.SetIn(IO.TextReader.Null)
        End Try
    End Function

    <Fact>
    Public Sub EnabledRowKeyTypesItsText()
        Assert.Equal("Hello", Typed({"F9"}, 5, {True, False, False, "F9", "Hello"}))
    End Sub

    <Fact>
    Public Sub RowsTypeOnlyWhenEnabledWithTheirKeyAndTickedModifiers()
        ' Row 1 needs Alt, row 2 ignores Alt and Shift, row 3 needs Shift, row 4 has no key, row 5 is not enabled.
        ' F10 types b; Alt+F10 types a then b; F11 types nothing; Shift+F11 types c; Shift+F10 types b.
        Assert.Equal("babcb", Typed({"F10", "Alt+F10", "F11", "Shift+F11", "Shift+F10"}, 5,
                                    {True, True, False, "F10", "a"}, {True, False, False, "F10", "b"},
                                    {True, False, True, "F11", "c"}, {True, False, False, "---", "d"},
                                    {False, False, False, "F11", "e"}))
    End Sub

End Class
