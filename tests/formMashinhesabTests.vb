Public Class formMashinhesabTests

    ' Clicks the named button on a shown formMashinhesab, answers each InputBox with the next
    ' answer and returns the MsgBox text, read from Mono's message box form before it is closed.
    Private Function Click(button As String, ParamArray answers() As String) As String
        Dim message As String = Nothing
        Dim answered = 0
        Dim form As New VisualBasic_Program__All_in_One_.formMashinhesab()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                If dialog Is form Then Return
                Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then
                    message = text.GetValue(dialog)
                    dialog.Close()
                Else
                    dialog.Controls.OfType(Of TextBox)().First().Text = answers(answered)
                    answered += 1
                    dialog.AcceptButton.PerformClick()
                End If
            End Sub
        Try
            form.Show()
            timer.Start()
            CType(form.Controls(button), Button).PerformClick()
        Finally
            timer.Dispose()
            form.Dispose()
        End Try
        Return message
    End Function

    <Fact>
    Public Sub SumShowsTotal()
        Assert.Equal("حاصل:12", Click("Button1", "7", "5"))
    End Sub

    <Fact>
    Public Sub DifferenceShowsFirstLessSecond()
        Assert.Equal("حاصل:2", Click("Button3", "7", "5"))
    End Sub

    <Fact>
    Public Sub ProductShowsProduct()
        Assert.Equal("حاصل:35", Click("Button2", "7", "5"))
    End Sub

    <Fact>
    Public Sub DivideRoundsHalfToEven()
        Assert.Equal("حاصل:4", Click("Button4", "7", "2"))
    End Sub

    <Fact>
    Public Sub EmptyFieldIsReadAsZero()
        Assert.Equal("حاصل:5", Click("Button1", "", "5"))
    End Sub

    <Fact>
    Public Sub DivideByZeroThrowsOverflow()
        Assert.Throws(Of OverflowException)(Function() Click("Button4", "5", "0"))
    End Sub
End Class
