' Each test opens Form1 as the program's start makes it, clicks as a user does and reads the window.
Public Class Form1Tests
    Implements IDisposable

    ' The program's own start, up to the main form it makes.
    Private Class Start
        Inherits Global.WindowsApplication1.My.MyApplication

        ''' <summary>
        ''' Running the protected OnCreateMainForm builds Form1 the way the program's start does,
        ''' without entering the message loop; it stores the form in MainForm instead of returning
        ''' it, so MainForm is read next.
        ''' </summary>
        Public Function MainFormMade() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private ReadOnly form As Form1

    Public Sub New()
        ' xUnit makes a new test class instance for each test, so every test gets a fresh Form1.
        form = DirectCast(New Start().MainFormMade(), Form1)
        form.Show()
        ' Lets the shown window handle its pending creation and layout messages before any
        ' assertion reads it.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the form after each test keeps later tests from sharing its open windows.
        form.Close()
    End Sub

    ' Runs the click; returns the text of each message box it shows (Mono's MessageBoxForm), closing each one.
    Private Shared Function MessagesOf(click As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' Reads each message box's text by reflection from MessageBoxForm's private msgbox_text
        ' field; if that nested type is absent, GetNestedType yields Nothing and this line throws.
        Dim field As FieldInfo = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' A message box is modal, so click() blocks until the box closes; this timer keeps ticking
        ' inside the box's modal loop, records each box's text and closes it, which lets click()
        ' return.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' ToList copies the list first, because closing a box
                                       ' changes OpenForms while it is being walked.
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) field.DeclaringType.IsInstanceOfType(f)).ToList()
                                           texts.Add(CStr(field.GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        ' An empty list means the click showed no message box.
        Return texts
    End Function

    Private Sub Enter(d As String, x As String)
        form.TextBox1.Text = d
        form.TextBox2.Text = x
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithTheStudDrawing()
        Assert.Equal("両ネジスタッドの先端Ｒ", form.Text)
        Assert.True(form.Visible)
        Assert.Equal(RLaboratory.Windows.ShapeStyles.Rectangle, form.Shape1.Shape)
        Assert.Equal(Color.FromArgb(255, 255, 192), form.Shape1.FillColor1)
        Assert.Equal(RLaboratory.Windows.ShapeStyles.TriangleLeft, form.Shape2.Shape)
        Assert.Equal(RLaboratory.Windows.FillStyles.Transparent, form.Shape2.FillStyle)
        ' The six lines are counted in the ShapeContainer's own Shapes list, not among the form's
        ' controls.
        Assert.Equal(6, form.ShapeContainer1.Shapes.Count)
        Assert.Equal({"確定", "リセット"}, {form.Button1.Text, form.Button2.Text})
        Assert.Equal({"ファイル(&F)", "表示(&V)", "ヘルプ(&H)"}, form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
    End Sub

    ''' <summary>
    ''' The expected radius is compared as Label4's exact text, so the rounding and the trailing
    ''' ".0" in "5.0" are checked too.
    ''' </summary>
    <Theory>
    <InlineData("10", "2", "7.25")>
    <InlineData("10", "3", "5.667")>
    <InlineData("10", "5", "5.0")>
    Public Sub ConfirmShowsTheTipRadius(d As String, x As String, r As String)
        Enter(d, x)
        Assert.Empty(MessagesOf(AddressOf form.Button1.PerformClick))
        Assert.Equal(r, form.Label4.Text)
        ' A shown result sets Label4 to 18 pt bold; the reset test checks that it returns to 12 pt
        ' regular.
        Assert.Equal(18, form.Label4.Font.Size)
        Assert.True(form.Label4.Font.Bold)
        Assert.Equal("先端のＲは", form.Label5.Text)
        Assert.True(form.Label5.Visible)
    End Sub

    ''' <summary>
    ''' The "1O" row uses the letter O, so that input is not a number.
    ''' </summary>
    <Theory>
    <InlineData("", "2", "呼び径および直径を入力してください。")>
    <InlineData("10", "", "ｘの値を入力してください。")>
    <InlineData("0", "2", "呼び径に「0」は代入できません。")>
    <InlineData("10", "0", "Ｘに「0」は代入できません。")>
    <InlineData("10", "6", "呼び径はＸの２倍より大きくなければなりません。")>
    <InlineData("1O", "2", "数値を入力してください。")>
    Public Sub ConfirmChecksItsInput(d As String, x As String, messages As String)
        Enter(d, x)
        ' Several expected messages may be joined with "|" and are matched in order against the
        ' boxes the click shows; every row here expects exactly one.
        Assert.Equal(messages.Split("|"c), MessagesOf(AddressOf form.Button1.PerformClick))
        Assert.Equal("先端Ｒ表示", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub ResetClearsTheFieldsAndTheResult()
        Enter("10", "2")
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        ' Handles pending window messages so the reset's text and focus changes are in place
        ' before they are read.
        Application.DoEvents()
        Assert.Equal({"", "", ""}, {form.TextBox1.Text, form.TextBox2.Text, form.Label5.Text})
        Assert.Equal("先端Ｒ表示", form.Label4.Text)
        Assert.Equal(12, form.Label4.Font.Size)
        Assert.False(form.Label4.Font.Bold)
        Assert.True(form.TextBox1.Focused)
    End Sub

    <Fact>
    Public Sub EnterMovesTheFocusToTheNextField()
        form.TextBox1.Focus()
        form.TextBox1.Text = "10"
        ' Enter reaches the text box as the window system hands it on: key down, then the character.
        For Each m As Message In {Message.Create(form.TextBox1.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero), Message.Create(form.TextBox1.Handle, &H102, New IntPtr(13), IntPtr.Zero)}
            form.TextBox1.WindowTarget.OnMessage(m)
        Next
        Application.DoEvents()
        ' The text staying "10" shows that the Enter character was not typed into the field.
        Assert.Equal("10", form.TextBox1.Text)
        Assert.True(form.TextBox2.Focused)
    End Sub

    <Fact>
    Public Sub VersionShowsTheProductAndItsVersion()
        Assert.Equal("WindowsApplication1" & vbCrLf & "バージョン   1.0.0", Assert.Single(MessagesOf(AddressOf form.バージョンToolStripMenuItem.PerformClick)))
    End Sub

    <Fact>
    Public Sub CopyrightShowsTheLicence()
        Assert.Equal("ライセンス　佐藤一郎", Assert.Single(MessagesOf(AddressOf form.制作著作ToolStripMenuItem.PerformClick)))
    End Sub

    <Fact>
    Public Sub ManualShowsReadmeInForm2()
        form.説明書ToolStripMenuItem.PerformClick()
        ' The manual opens as a form owned by Form1, so the test finds it through OwnedForms.
        Dim manual As Form2 = Assert.IsType(Of Form2)(Assert.Single(form.OwnedForms))
        Assert.Contains("両ネジスタッドの先端Ｒ　説明書", manual.TextBox1.Text)
        Assert.Equal({False, True}, {manual.TextBox1.WordWrap, manual.Visible})
        Assert.Equal(ScrollBars.Both, manual.TextBox1.ScrollBars)
        ' Nothing in the readme is selected when the manual opens.
        Assert.Equal(0, manual.TextBox1.SelectionLength)
    End Sub
End Class
