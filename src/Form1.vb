''' <summary>
''' Computes a tip radius from a nominal diameter and a value x typed into two text boxes, and shows
''' the result in an enlarged bold label. Button1 checks the inputs and does the calculation, and
''' Button2 returns the inputs and labels to their starting state. The menu items show the product
''' version, show a licence line, or open Form2 showing Readme.txt. Pressing Enter moves focus
''' between controls through the form-level key handler.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without this, the form would not receive KeyPress before the focused control, and
        ' Form1_KeyPress would never see Enter.
        Me.KeyPreview = True 'フォームのKeyPreviewをTrueにする
    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True) 'フォーカスを次のコントロールに移動するおまじない
            ' Marking the key handled keeps the Enter character from reaching the control that had
            ' focus.
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim 呼び径 As Decimal = Nothing
        Dim 確定R As Decimal = Nothing
        Dim 先端R As Decimal = Nothing
        Dim xの値 As Decimal = Nothing
        ' Assigning non-numeric text to a Decimal throws InvalidCastException, which is reported
        ' as a request for numbers. Any other failure gets a generic message.
        Try
            If TextBox1.Text = "" Then MsgBox("呼び径および直径を入力してください。") : Exit Sub
            If TextBox2.Text = "" Then MsgBox("ｘの値を入力してください。") : Exit Sub
            呼び径 = TextBox1.Text
            xの値 = TextBox2.Text
            If 呼び径 = 0 Then
                MsgBox("呼び径に「0」は代入できません。")
                Exit Sub
            End If
            If xの値 = 0 Then
                MsgBox("Ｘに「0」は代入できません。")
                Exit Sub
            End If
            If 2 * xの値 > 呼び径 Then
                MsgBox("呼び径はＸの２倍より大きくなければなりません。")
                Exit Sub
            End If
            先端R = xの値 / 2 + 呼び径 * 呼び径 / xの値 / 8
            確定R = Math.Round(先端R, 3, MidpointRounding.AwayFromZero)
            ' The result is x/2 + d²/(8x), rounded to three places away from zero. For example,
            ' d=10 and x=2 give 1 + 6.25 = 7.25.
            Label4.Font = New Font(Label4.Font.Name, 18, Label4.Font.Style Or FontStyle.Bold)
            Label4.Text = 確定R
            Label5.Visible = True
            Label5.Text = "先端のＲは"
        Catch ex As InvalidCastException
            MsgBox("数値を入力してください。", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            MsgBox("その他のエラーが発生しました。", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub バージョンToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles バージョンToolStripMenuItem.Click
        MsgBox(Application.ProductName & vbCrLf & "バージョン   " & Application.ProductVersion)
    End Sub

    Private Sub 制作著作ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 制作著作ToolStripMenuItem.Click
        MsgBox("ライセンス　佐藤一郎")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Clear()
        TextBox2.Clear()
        Label5.Text = ""
        ' Size 12 with the default style undoes the bold size 18 set by Button1.
        Label4.Font = New Font(Label4.Font.Name, 12)
        Label4.Text = "先端Ｒ表示"
        TextBox1.Focus()
    End Sub

    Private Const READ_ME As String = "Readme.txt"

    Private Sub 説明書ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 説明書ToolStripMenuItem.Click
        ' Readme.txt is read as Shift-JIS from the folder the application started in.
        Dim sr As New System.IO.StreamReader(Application.StartupPath + "\" + READ_ME, System.Text.Encoding.GetEncoding("shift-jis"))

        Dim f2 As New Form2
        f2.Owner = Me
        f2.TextBox1.WordWrap = False
        f2.TextBox1.ScrollBars = ScrollBars.Both
        f2.TextBox1.Text = sr.ReadToEnd
        sr.Close()

        f2.Show()

        f2.TextBox1.DeselectAll() '最初の選択状態を解除する
    End Sub
End Class
