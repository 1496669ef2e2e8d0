''' <summary>
''' Lets a customer change a stored password. On load it fills the JF table for the customer number
''' shown on frmCZhi, and a chain of TextChanged handlers turns typed text into an encoded digit
''' string. Text in TextBox1 is encoded into TextBox4, whose handler encodes it again into TextBox7.
''' TextBox2 flows the same way through TextBox5 into TextBox6. Button1 compares TextBox7 with
''' MMTextBox as the old-password check and passes TextBox6 to the adapter's XGMM query.
''' </summary>
Public Class frmXGMM

    Private Sub JFBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit any value still being edited in a bound control, so
        ' UpdateAll writes it along with the other pending row changes.
        Me.Validate()
        Me.JFBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet6)

    End Sub

    Private Sub frmXGMM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads only the JF rows whose customer number matches the text box on frmCZhi, so that
        ' form's text must be set before this form opens.
        Me.JFTableAdapter.FillByKH(Me.DrabeDexDataSet6.JF, frmCZhi.CustomerNumberTextBox.Text)
        Me.JFTableAdapter.Connection.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text = "" Then
            MsgBox("新密码不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox2.Focus()
            Exit Sub
        End If

        ' When MMTextBox holds this literal, the old-password comparison is skipped and only the
        ' two new entries must match.
        If MMTextBox.Text = "123456" Then
            If TextBox2.Text = TextBox3.Text Then
                ' The stored value is the encoded text in TextBox6, not the plain text typed into
                ' TextBox2.
                JFTableAdapter.XGMM(TextBox6.Text, frmCZhi.CustomerNumberTextBox.Text)
                MsgBox("密码修改成功。", MsgBoxStyle.Exclamation, "提示 ")
            Else
                MsgBox("两次输入的密码不一致，密码修改未能成功。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        Else

        End If
        ' For any other stored value, TextBox7 (the encoded form of TextBox1) must equal MMTextBox
        ' before the update runs.
        If MMTextBox.Text <> "123456" Then
            If TextBox7.Text <> MMTextBox.Text Then
                MsgBox("原密码不正确，密码修改未能成功。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If TextBox2.Text = TextBox3.Text Then
                JFTableAdapter.XGMM(TextBox6.Text, frmCZhi.CustomerNumberTextBox.Text)
                MsgBox("密码修改成功。", MsgBoxStyle.Exclamation, "提示 ")
            Else
                MsgBox("两次输入的密码不一致，密码修改未能成功。", MsgBoxStyle.Exclamation, "提示 ")
            End If
        Else

        End If



    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        '要加密的原文
        Dim sText As String
        Dim sAscii As String
        '密文
        Dim sCipherText As String
        Dim vChar As Double
        Dim iLength As Integer
        Dim iCount As Integer
        '开始加密

        '第一步，反转原文
        sText = StrReverse(TextBox1.Text)

        '第二步，第n个字符的ASCII码加上n

        For iCount = 1 To Len(sText)
            ' The + is applied before &, so each character's code plus its position is appended as
            ' decimal digits. For "ab", the reversed "ba" gives 98+1 and 97+2, which builds
            ' "9999".
            sAscii = sAscii & Asc(Mid(sText, iCount, 1)) + iCount
        Next iCount

        '第三步，每两位数字加上1后转换为字符

        iLength = Len(sAscii)

        ' Digits are read in pairs, and each pair plus one becomes a character. For example,
        ' "9999" gives 100 and 100, which is "dd". An odd digit count leaves a single digit as the
        ' last pair.
        For iCount = 1 To iLength Step 2
            vChar = CDbl(Mid(sAscii, iCount, 2)) + 1
            sCipherText = sCipherText & Chr(CInt(vChar))
        Next iCount

        ' Setting TextBox4 fires its own handler, which encodes the text again into TextBox7.
        TextBox4.Text = sCipherText

        '密文生成到此结束


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        '要加密的原文
        Dim sText As String
        Dim sAscii As String
        '密文
        Dim sCipherText As String
        Dim vChar As Double
        Dim iLength As Integer
        Dim iCount As Integer
        '开始加密

        '第一步，反转原文
        sText = StrReverse(TextBox2.Text)

        '第二步，第n个字符的ASCII码加上n

        For iCount = 1 To Len(sText)
            sAscii = sAscii & Asc(Mid(sText, iCount, 1)) + iCount
        Next iCount

        '第三步，每两位数字加上1后转换为字符

        iLength = Len(sAscii)

        For iCount = 1 To iLength Step 2
            vChar = CDbl(Mid(sAscii, iCount, 2)) + 1
            sCipherText = sCipherText & Chr(CInt(vChar))
        Next iCount

        ' Setting TextBox5 fires its handler, which produces TextBox6.
        TextBox5.Text = sCipherText

        '密文生成到此结束

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        '要加密的原文
        Dim sText As String
        Dim sAscii As String
        '密文
        Dim sCipherText As String
        Dim vChar As Double
        Dim iLength As Integer
        Dim iCount As Integer
        '开始加密

        '第一步，反转原文
        sText = StrReverse(TextBox5.Text)

        '第二步，第n个字符的ASCII码加上n

        For iCount = 1 To Len(sText)
            sAscii = sAscii & Asc(Mid(sText, iCount, 1)) + iCount
        Next iCount

        '第三步，每两位数字加上1后转换为字符

        iLength = Len(sAscii)

        For iCount = 1 To iLength Step 2
            vChar = CDbl(Mid(sAscii, iCount, 2)) + 1
            sCipherText = sCipherText & Chr(CInt(vChar))
        Next iCount

        Dim Result As String

        For iCount = 1 To Len(sCipherText)
            ' This is the same final step as in the TextBox4 handler, and its result is the value
            ' Button1 stores.
            Result = Result & Asc(Mid(sCipherText, iCount, 1)) - (2 * iCount)
        Next iCount

        TextBox6.Text = Result

        '密文生成到此结束
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        '要加密的原文
        Dim sText As String
        Dim sAscii As String
        '密文
        Dim sCipherText As String
        Dim vChar As Double
        Dim iLength As Integer
        Dim iCount As Integer
        '开始加密

        '第一步，反转原文
        sText = StrReverse(TextBox4.Text)

        '第二步，第n个字符的ASCII码加上n

        For iCount = 1 To Len(sText)
            sAscii = sAscii & Asc(Mid(sText, iCount, 1)) + iCount
        Next iCount

        '第三步，每两位数字加上1后转换为字符

        iLength = Len(sAscii)

        For iCount = 1 To iLength Step 2
            vChar = CDbl(Mid(sAscii, iCount, 2)) + 1
            sCipherText = sCipherText & Chr(CInt(vChar))
        Next iCount

        Dim Result As String

        For iCount = 1 To Len(sCipherText)
            ' Each character code minus twice its position is appended as signed digits. Tracing
            ' "dd": it reverses to 101 and 102, building "101102". The pairs 11, 12 and 3 then
            ' give 11-2, 12-4 and 3-6, so TextBox7 reads "98-3".
            Result = Result & Asc(Mid(sCipherText, iCount, 1)) - (2 * iCount)
        Next iCount

        TextBox7.Text = Result

        '密文生成到此结束
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
