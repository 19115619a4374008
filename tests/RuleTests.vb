' The reply rules of Chatbox.StartTalking, as the timer's tick runs them on the message in temptalk.
Public Class RuleTests

    ''' <summary>
    ''' Builds an unshown Chatbox and calls StartTalking directly, skipping the timer, so each call
    ''' gets one reply from a fresh form.
    ''' </summary>
    Private Shared Function Reply(message As String) As String
        Using chat As New Chatbox()
            chat.temptalk.Text = message
            chat.StartTalking()
            Return chat.ShowingChat.Lines.Last()
        End Using
    End Function

    <Fact>
    Public Sub TheFirstMatchingBranchGivesTheOnlyAnswer()
        Assert.Equal(" PC: ya?", Reply(" Hey!"))
        Assert.Equal(" PC: good!", Reply(" i'm fine"))
    End Sub

    <Fact>
    Public Sub KeywordsMatchInTheirOwnCaseOnly()
        Assert.Equal(" PC: hey!", Reply(" hey"))
        Assert.Equal(" PC: I'm here...tell", Reply(" Hello?"))
    End Sub

    <Fact>
    Public Sub MessagesWithNoKeywordFallThroughToLetterAnswers()
        ' None of these holds a keyword, so each falls through to a different fallback answer.
        Assert.Equal(" PC: ah....", Reply("ab"))
        Assert.Equal(" PC: yeah....", Reply("?"))
        Assert.Equal(" PC: oh..", Reply("123"))
    End Sub
End Class
