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

    ' Sum, difference, product, quotient rounded half to even, a product past Integer's range and a
    ' division by zero.
    <Theory>
    <InlineData("Button1", "7", "5", "حاصل:12")>
    <InlineData("Button3", "7", "5", "حاصل:2")>
    <InlineData("Button2", "7", "5", "حاصل:35")>
    <InlineData("Button4", "7", "2", "حاصل:4")>
    <InlineData("Button2", "100000", "100000", "حاصل:10000000000")>
    <InlineData("Button4", "5", "0", "تقسیم بر صفر ممکن نیست")>
    Public Sub ButtonShowsResult(button As String, first As String, second As String, expected As String)
        Assert.Equal(expected, Click(button, first, second))
    End Sub
End Class
