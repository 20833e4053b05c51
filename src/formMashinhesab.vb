''' <summary>
''' Each button asks for two whole numbers through input boxes, combines them with one arithmetic
''' operation and shows the result in a message box. The handlers keep no shared state, so they can
''' be clicked in any order.
''' </summary>
Public Class formMashinhesab

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim k As Integer
        ' Val reads only the leading number, so an empty or non-numeric reply gives 0, and the
        ' Integer assignment rounds any fraction: 2.5 becomes 2.
        k = Val(InputBox("عدد اول را وارد کنید", "ورودی"))
        Dim j As Integer
        j = Val(InputBox("عدد دوم را وارد کنید", "ورودی"))
        Dim t As Long
        ' Widening k to Long first lets the product pass Integer range, so 100000 * 100000 shows
        ' 10000000000.
        t = CLng(k) * j
        MsgBox("حاصل:" & t)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim k As Integer
        k = Val(InputBox("عدد اول را وارد کنید", "ورودی"))
        Dim j As Integer
        j = Val(InputBox("عدد دوم را وارد کنید", "ورودی"))
        Dim t As Integer
        t = k - j
        MsgBox("حاصل:" & t)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim k As Integer
        k = Val(InputBox("عدد اول را وارد کنید", "ورودی"))
        Dim j As Integer
        j = Val(InputBox("عدد دوم را وارد کنید", "ورودی"))
        Dim t As Integer
        ' / divides as Double and the Integer assignment rounds half to even: 7/2 gives 4, 5/2
        ' gives 2. A zero second number would give Infinity or NaN, which cannot convert to Integer.
        If j = 0 Then
            MsgBox("تقسیم بر صفر ممکن نیست")
            Exit Sub
        End If
        t = k / j
        MsgBox("حاصل:" & t)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim k As Integer
        k = Val(InputBox("عدد اول را وارد کنید", "ورودی"))
        Dim j As Integer
        j = Val(InputBox("عدد دوم را وارد کنید", "ورودی"))
        Dim t As Integer
        ' Unlike the product, the sum stays Integer, so 2147483647 + 1 raises an overflow error.
        t = k + j
        MsgBox("حاصل:" & t)
    End Sub
End Class
