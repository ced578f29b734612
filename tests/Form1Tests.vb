' Each test drives a Form1 shown as the program shows it, so its Load handler runs.
Public Class Form1Tests

    Private Shared Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form1, ByVal name As String) As T
        ' Controls.Find searches nested containers because of True and returns every match; taking
        ' element 0 means a misspelled name throws IndexOutOfRangeException rather than returning
        ' Nothing.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Clicks "결과보기" and returns the texts of the message boxes it opens, closing each.
    ' MsgBox is modal, so a timer that ticks inside its loop reads and closes it.
    Private Shared Function MessagesOf(ByVal form As Form1) As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Each tick closes at most one box because of Exit For, so when a click opens
                ' boxes one after another, each is collected in order on a later tick.
                For Each box As Form In Application.OpenForms
                    If Not TypeOf box Is Form1 Then
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Find(Of Button)(form, "btnShow").PerformClick()
        ' PerformClick runs the click handler synchronously and returns only after every modal box
        ' it opened has been closed, so the timer can be disposed here.
        timer.Dispose()
        Return messages
    End Function

    ' A real click: Checked toggles, then Click is raised.
    Private Shared Sub Click(ByVal box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartChecksHexadecimalOnly()
        Using form = Shown()
            Assert.True(Find(Of CheckBox)(form, "chkHexa").Checked)
            Assert.False(Find(Of CheckBox)(form, "chkBinary").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub BinaryShowsValueAndClearsInput()
        Using form = Shown()
            Find(Of TextBox)(form, "txtInput").Text = "6"
            ' Binary is selected before the click; 6 is 4 + 2, which gives the digits 110.
            Click(Find(Of CheckBox)(form, "chkBinary"))
            Assert.Equal({"6의 2진수로 변환값은110"}, MessagesOf(form))
            Assert.Equal("", Find(Of TextBox)(form, "txtInput").Text)
            ' Zero is checked directly because it must give "0" and not an empty string.
            Assert.Equal("0", form.Dec2Bin(0))
        End Using
    End Sub

    <Fact>
    Public Sub HexadecimalShowsValueAndKeepsInput()
        Using form = Shown()
            Find(Of TextBox)(form, "txtInput").Text = "255"
            ' No box is clicked because hexadecimal is already checked at startup; 255 is 15 × 16
            ' + 15, so it reads FF.
            Assert.Equal({"255의 16진수로 변환값은FF"}, MessagesOf(form))
            Assert.Equal("255", Find(Of TextBox)(form, "txtInput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrInvalidInputWarnsWithoutConverting()
        Using form = Shown()
            ' The box is still empty from startup, so the first click gets the empty-input
            ' warning; "abc" then gets the integer-range warning instead.
            Assert.Equal({"숫자가 입력되지 않았습니다. 숫자를 입력하고 다시 눌러주세요."}, MessagesOf(form))
            Find(Of TextBox)(form, "txtInput").Text = "abc"
            Assert.Equal({"올바른 정수가 아닙니다. -2147483648부터 2147483647까지의 정수를 입력하고 다시 눌러주세요."}, MessagesOf(form))
        End Using
    End Sub

    <Fact>
    Public Sub CheckBoxesExcludeEachOther()
        Using form = Shown()
            Dim hexa = Find(Of CheckBox)(form, "chkHexa")
            Dim binary = Find(Of CheckBox)(form, "chkBinary")
            ' The two boxes must flip in both directions, so each click is checked against both
            ' boxes.
            Click(binary)
            Assert.True(binary.Checked)
            Assert.False(hexa.Checked)
            Click(hexa)
            Assert.True(hexa.Checked)
            Assert.False(binary.Checked)
        End Using
    End Sub
End Class
