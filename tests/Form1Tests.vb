''' <summary>
''' Tests Form1 by name-based lookups in its Controls collection, so renaming a control or moving it
''' into a container breaks them. One test starts the program through its entry point and reads the
''' first open window's title and output box. The others click the buttons directly on a shown form.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensTheWindowWithAnEmptyOutputBox()
        Dim entry = GetType(Form1).Assembly.EntryPoint
        Assert.Equal(GetType(Form1), entry.DeclaringType)
        Dim title As String = Nothing, output As String = Nothing
        Dim look As EventHandler = Nothing
        ' This runs once the message loop goes idle, after the window is up. It unhooks itself
        ' first so it runs only once, and closing the window lets the blocking Invoke call return.
        look = Sub()
                   RemoveHandler Application.Idle, look
                   Dim opened = Application.OpenForms(0)
                   title = opened.Text
                   output = opened.Controls("txtOutput").Text
                   opened.Close()
               End Sub
        AddHandler Application.Idle, look
        entry.Invoke(Nothing, Nothing)
        Assert.Equal("Using assignment statements", title)
        Assert.Equal("", output)
    End Sub

    <Theory>
    <InlineData("btnCute", "You are cute.")>
    <InlineData("btnPretty", "You are pretty.")>
    <InlineData("btnUgly", "You are ugly.")>
    <InlineData("btnNice", "You are nice.")>
    <InlineData("btnHandsome", "You are handsome.")>
    Public Sub EachButtonPutsItsSentenceInTheOutputBox(button As String, sentence As String)
        Using form As New Form1
            form.Show()
            ' Preset text proves the click replaces the box's contents.
            form.Controls("txtOutput").Text = "You are goofy."
            DirectCast(form.Controls(button), Button).PerformClick()
            Assert.Equal(sentence, form.Controls("txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheOutputBox()
        Using form As New Form1
            form.Show()
            ' Filling the box first keeps Clear from passing on an already empty box.
            DirectCast(form.Controls("btnCute"), Button).PerformClick()
            DirectCast(form.Controls("btnClear"), Button).PerformClick()
            Assert.Equal("", form.Controls("txtOutput").Text)
        End Using
    End Sub
End Class
