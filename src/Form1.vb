''' <summary>
''' Converts a whole number typed in txtInput to binary via Dec2Bin or to hexadecimal via Hex, and
''' shows the result in a message box. The two check boxes are kept exclusive by their click
''' handlers, hex starts checked, and if neither box is checked the hex branch runs.
''' </summary>
Public Class Form1

    Public Function Dec2Bin(ByVal n As Long) As String
        ' Digits are prepended lowest first, e.g. 6 gives "110"; the loop runs once for zero, giving "0".
        ' A negative number gets a minus sign before its magnitude's digits, e.g. -6 gives "-110".
        If n < 0 Then Return "-" + Dec2Bin(-n)
        Do
            ' For the non-negative n reached here, a nonzero remainder means the lowest bit is 1.
            If (n Mod 2) Then
                Dec2Bin = "1" + Dec2Bin         ' + 는 문자열 연결
            Else
                Dec2Bin = "0" + Dec2Bin
            End If
            n = n \ 2                '\ =몫만 구함
        Loop While n
    End Function


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkHexa.Checked = True
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If txtInput.Text = "" Then
            MsgBox("숫자가 입력되지 않았습니다. 숫자를 입력하고 다시 눌러주세요.")
            txtInput.Focus()
            Exit Sub

        End If
        Dim number As Integer
        Try
            ' CInt rounds fractional text, e.g. "3.5" gives 4; non-numeric or out-of-range text
            ' throws one of the two caught exceptions.
            number = CInt(txtInput.Text())
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            MsgBox("올바른 정수가 아닙니다. -2147483648부터 2147483647까지의 정수를 입력하고 다시 눌러주세요.")
            txtInput.Focus()
            Exit Sub
        End Try
        If chkBinary.Checked = True Then
            MsgBox(txtInput.Text + "의 2진수로 변환값은" + Dec2Bin(number))
            ' Only the binary branch clears the input.
            txtInput.Text = ""
        Else
            ' Hex shows negatives in two's complement, e.g. -1 gives "FFFFFFFF", unlike Dec2Bin's
            ' "-1".
            MsgBox(txtInput.Text + "의 16진수로 변환값은" + Hex(number))
        End If
    End Sub

    Private Sub chkBinary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBinary.Click
        If chkBinary.Checked = True Then
            chkHexa.Checked = False
        End If

    End Sub

    Private Sub chkHexa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHexa.Click
        If chkHexa.Checked = True Then
            chkBinary.Checked = False
        End If
    End Sub
End Class
