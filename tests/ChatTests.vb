' The forms in this process, joined through their default instances as the program joins them.
Public Class ChatTests
    Implements IDisposable

    ''' <summary>
    ''' Disposes every open form, default instances included, so each test's My.Forms calls build
    ''' fresh forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies first, since each disposed form leaves Application.OpenForms during the
        ' loop.
        For Each form In Application.OpenForms.Cast(Of Form).ToArray()
            form.Dispose()
        Next
        ' Lets the windows go from the display before ProgramTests looks for the program's own.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the start screen's Button1, then returns the Chatbox default instance that the tests
    ''' expect that click to show.
    ''' </summary>
    Private Shared Function OpenChat() As Chatbox
        Lets_Chat_.My.Forms.Splash.Show()
        Lets_Chat_.My.Forms.Splash.Button1.PerformClick()
        Return Lets_Chat_.My.Forms.Chatbox
    End Function

    Private Shared Sub PressEnter(box As TextBox)
        ' OnKeyDown is protected, so reflection calls it, raising the box's KeyDown handlers for
        ' Enter.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function AnswerOf(chat As Chatbox) As String
        ' Pumps messages so Timer1's Tick can run, until the timer stops or five seconds pass; on
        ' a timeout the last line is read as it stands.
        Dim deadline = Date.Now.AddSeconds(5)
        Do While chat.Timer1.Enabled AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return chat.ShowingChat.Lines.Last()
    End Function

    <Fact>
    Public Sub LetsChatOpensTheChatAndHidesTheStartScreen()
        Dim chat = OpenChat()
        Assert.True(chat.Visible)
        Assert.False(Lets_Chat_.My.Forms.Splash.Visible)
    End Sub

    <Fact>
    Public Sub AMessageShowsAtOnceAndItsAnswerWhenTheTimerTicks()
        Dim chat = OpenChat()
        chat.Enterchat.Text = "hey"
        PressEnter(chat.Enterchat)
        ' The first message follows a line break, so the whole text begins with vbNewLine.
        Assert.Equal(vbNewLine & " Me: hey", chat.ShowingChat.Text)
        Assert.Equal("", chat.Enterchat.Text)
        Assert.Equal(" PC: hey!", AnswerOf(chat))

        chat.Enterchat.Text = "hey"
        chat.Send.PerformClick()
        Assert.Equal(" Me: hey", chat.ShowingChat.Lines.Last())
        Assert.Equal(" PC: hey!", AnswerOf(chat))

        Dim shown = chat.ShowingChat.Text
        ' With the box empty, neither Enter nor Send adds a line or starts Timer1.
        PressEnter(chat.Enterchat)
        chat.Send.PerformClick()
        Assert.False(chat.Timer1.Enabled)
        Assert.Equal(shown, chat.ShowingChat.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheHistory()
        Dim chat = OpenChat()
        chat.Enterchat.Text = "hey"
        chat.Send.PerformClick()
        chat.Button1.PerformClick()
        Assert.Equal("", chat.ShowingChat.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheChatShowsTheStartScreenToChatAgain()
        Dim chat = OpenChat()
        chat.Close()
        Assert.True(Lets_Chat_.My.Forms.Splash.Visible)
        Dim again = OpenChat()
        ' Closing disposed the shown form, so My.Forms built a new Chatbox.
        Assert.NotSame(chat, again)
        Assert.True(again.Visible)
    End Sub
End Class
