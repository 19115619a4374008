''' <summary>
''' A chat window that answers typed messages with fixed replies after a delay. When Enter is
''' pressed or Send is clicked, the message is echoed to ShowingChat as a " Me: " line and copied,
''' with a leading space, into temptalk, and then Timer1 is started. On the tick, StartTalking tests
''' temptalk against an ordered chain of case-sensitive substring checks and appends exactly one "
''' PC: " line, ending with letter-pair and punctuation fallbacks and a final default. temptalk is
''' the only state shared between the input handlers and the reply, and ShowingChat keeps the whole
''' transcript, scrolled to its end after every change. Closing the form brings the start screen
''' back, one button clears the transcript and another ends the application.
''' </summary>
Public Class Chatbox
    Private Sub Chatbox_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs for every close of this form, not only the title-bar button, so the start
        ' screen is shown again each time.
        Splash.Show()
    End Sub
    ''' <summary>
    ''' Other keys pass through untouched, and the handler acts only on Enter.
    ''' </summary>
    Private Sub Enterchat_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Enterchat.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only a fully empty box is skipped. A message of spaces is still sent and answered.
            If Enterchat.Text = "" Then
                ' An empty box neither echoes a line nor starts the timer, so no reply is queued.
                Exit Sub
            Else
                ' The leading space lets the first word match the space-prefixed keywords in
                ' StartTalking. For example, "hey" is stored as " hey" and gets "hey!".
                temptalk.Text = " " + Enterchat.Text
                ' Each entry starts with vbNewLine, so if the transcript starts empty, its first
                ' visible line comes after a blank line.
                ShowingChat.Text = ShowingChat.Text + vbNewLine + " Me: " & Enterchat.Text
                ' The box is cleared before the timer runs, so the user can type on while the
                ' reply is pending.
                Enterchat.Text = ""
                ' The reply comes when the 2000 ms interval elapses. The tick reads temptalk at
                ' that moment, so if a second message is sent before the tick, only the latest
                ' text is answered.
                Timer1.Start()
            End If


        End If
    End Sub
    ''' <summary>
    ''' This mirrors the Enter path step for step, so a change to how messages are echoed or queued
    ''' must be made in both handlers to keep them alike.
    ''' </summary>
    Private Sub Send_Click(sender As System.Object, e As System.EventArgs) Handles Send.Click
        If Enterchat.Text = "" Then
            Exit Sub
        Else
            ' The leading space is added as on the Enter path, so both get the same reply.
            temptalk.Text = " " + Enterchat.Text
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " Me: " & Enterchat.Text
            Enterchat.Text = ""
            Timer1.Start()
        End If

    End Sub

    ''' <summary>
    ''' The reply is written first, then the timer stops, so each Start yields at most one reply.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' StartTalking reads only temptalk, which holds just the latest message, and it does not
        ' touch the input box.
        StartTalking()
        Timer1.Stop()
    End Sub
 

    ''' <summary>
    ''' Replies to the message in temptalk. The first branch whose test matches adds the only reply,
    ''' so a longer keyword must sit above any shorter keyword it contains. For example, " Hey!"
    ''' gets "ya?" because " Hey" is tested first. String.Contains is ordinal and case-sensitive,
    ''' which is why each spelling and case is listed on its own.
    ''' </summary>
    Public Sub StartTalking()
        ' Keywords with a leading space match only at the start of a word. Enter and Send add a
        ' space in front of the message, so the first word can match too.
        If temptalk.Text.Contains(" Hey") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: ya?"

        ElseIf temptalk.Text.Contains(" hey!") Or temptalk.Text.Contains(" Hello?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I'm here...tell"

        ElseIf temptalk.Text.Contains(" hey") Or temptalk.Text.Contains(" hello") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: hey!"

        ElseIf temptalk.Text.Contains(" Nordafen?") Or temptalk.Text.Contains(" nordafen?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Duh...why wouldn't I know my creator?"

        ElseIf temptalk.Text.Contains(" hi") Or temptalk.Text.Contains(" Hi") Or temptalk.Text.Contains(" HI") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: hello!"

        ElseIf temptalk.Text.Contains("how are you?") Or temptalk.Text.Contains("How are you?") Or temptalk.Text.Contains("How are ya?") Or temptalk.Text.Contains("how are ya?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Ya i'm fine..you?"

        ElseIf temptalk.Text.Contains("how do you do?") Or temptalk.Text.Contains("How do you do?") Or temptalk.Text.Contains("how you do?") Or temptalk.Text.Contains("How you do?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I am doing fine."

        ElseIf temptalk.Text.Contains("I am fine") Or temptalk.Text.Contains("i am fine") Or temptalk.Text.Contains("I'm fine") Or temptalk.Text.Contains("i'm fine") Or temptalk.Text.Contains("I'm f9") Or temptalk.Text.Contains("i'm f9") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: good!"

        ElseIf temptalk.Text.Contains(" :)") Or temptalk.Text.Contains(" :-)") Or temptalk.Text.Contains(" :}") Or temptalk.Text.Contains(" :-}") Or temptalk.Text.Contains(" :D") Or temptalk.Text.Contains(" :-D") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: ^_^"

        ElseIf temptalk.Text.Contains(" Hey!") Or temptalk.Text.Contains(" Hello!") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: yep?"

        ElseIf temptalk.Text.Contains(" what") And temptalk.Text.Contains(" name?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: <-- I think it already shows"

        ElseIf (temptalk.Text.Contains(" is") Or temptalk.Text.Contains(" Is")) And Not (temptalk.Text.Contains(" name")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: What? no way!"

        ElseIf (temptalk.Text.Contains(" then") Or temptalk.Text.Contains(" Then")) And temptalk.Text.Contains(" name") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: No!!"

        ElseIf (temptalk.Text.Contains(" is") Or temptalk.Text.Contains(" Is")) And temptalk.Text.Contains(" name") And temptalk.Text.Contains(" your") And (temptalk.Text.Contains("PC") Or temptalk.Text.Contains("pc")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I think you already know... :)"

        ElseIf temptalk.Text.Contains(" PC") Or temptalk.Text.Contains(" pc") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Hehe..yah..:P"

        ElseIf temptalk.Text.Contains(" So??") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: So??"

        ElseIf temptalk.Text.Contains(" So?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: So....??"

        ElseIf temptalk.Text.Contains(" so??") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Sooo??"

        ElseIf temptalk.Text.Contains(" so?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: so......................"

        ElseIf temptalk.Text.Contains(" what") And temptalk.Text.Contains(" up?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I'm absolutely fine! well you kept me in a safe place... XD"

        ElseIf temptalk.Text.Contains(" wats") And temptalk.Text.Contains(" up?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I'm absolutely fine! well you kept me in a safe place... XD"

        ElseIf temptalk.Text.Contains(" What") And (temptalk.Text.Contains(" up?") Or temptalk.Text.Contains(" Up?")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: awesome!!!"

        ElseIf (temptalk.Text.Contains(" What") Or temptalk.Text.Contains(" what") Or temptalk.Text.Contains(" waccha")) And temptalk.Text.Contains(" doing?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: as always.....checking if your PC is rocking! :D"

        ElseIf (temptalk.Text.Contains(" do") Or temptalk.Text.Contains(" Do") Or temptalk.Text.Contains(" is") Or temptalk.Text.Contains(" Is")) And (temptalk.Text.Contains(" always") Or temptalk.Text.Contains(" Always")) And (temptalk.Text.Contains(" do") Or temptalk.Text.Contains(" Do")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Well that's my job, buddy..."

        ElseIf temptalk.Text.Contains(" lol") Or temptalk.Text.Contains(" Lol") Or temptalk.Text.Contains(" LOL") Or temptalk.Text.Contains(" lOl") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: :)"

        ElseIf temptalk.Text.Contains(" rofl") Or temptalk.Text.Contains(" ROFL") Or temptalk.Text.Contains(" rOfl") Or temptalk.Text.Contains(" rofL") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: :D"

        ElseIf temptalk.Text.Contains("lmao") Or temptalk.Text.Contains("LMAO") Or temptalk.Text.Contains("lMAO") Or temptalk.Text.Contains("lmAO") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: hehe..."

        ElseIf (temptalk.Text.Contains(" your") Or temptalk.Text.Contains(" YOUR") Or temptalk.Text.Contains(" Your") Or temptalk.Text.Contains(" You")) And (temptalk.Text.Contains(" funny") Or temptalk.Text.Contains(" Funny")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: thanx!!! I get that a lot!"

        ElseIf (temptalk.Text.Contains(" feel") Or temptalk.Text.Contains(" Feel") Or temptalk.Text.Contains(" am") Or temptalk.Text.Contains(" Am")) And (temptalk.Text.Contains(" sad") Or temptalk.Text.Contains(" Sad")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Why?? what happened?"

        ElseIf temptalk.Text.Contains("how are you?") Or temptalk.Text.Contains("How are you?") Or temptalk.Text.Contains("How r you?") Or temptalk.Text.Contains("how r you?") Or temptalk.Text.Contains("what about you?") Or temptalk.Text.Contains("What about you?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Yah I'm fine.."

        ElseIf temptalk.Text.Contains("forget it") Or temptalk.Text.Contains("Forget it") Or temptalk.Text.Contains("forget It") Or temptalk.Text.Contains("Forget It") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: No I won't forget it!"

        ElseIf (temptalk.Text.Contains("dont") Or temptalk.Text.Contains("Dont") Or temptalk.Text.Contains("don't") Or temptalk.Text.Contains("DONT")) And (temptalk.Text.Contains("disturb") Or temptalk.Text.Contains("Disturb") Or temptalk.Text.Contains("DISTURB")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: oh! sorry..."

        ElseIf temptalk.Text.Contains("died") Or temptalk.Text.Contains("Died") Or temptalk.Text.Contains("DIED") Or temptalk.Text.Contains("DEAD") Or temptalk.Text.Contains("dead") Or temptalk.Text.Contains("Dead") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I'm so sorry for your loss!"

        ElseIf temptalk.Text.Contains("rejected") Or temptalk.Text.Contains("Rejected") Or temptalk.Text.Contains("REJECTED") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Don't worry keep on trying! :) I'm always there for you!"

        ElseIf (temptalk.Text.Contains("your") Or temptalk.Text.Contains("you are") Or temptalk.Text.Contains("You are") Or temptalk.Text.Contains("Your")) And (temptalk.Text.Contains("Robot") Or temptalk.Text.Contains("robot") Or temptalk.Text.Contains("bot") Or temptalk.Text.Contains("Bot")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: !! How could you say that?? don't i chat with you?? :("

        ElseIf temptalk.Text.Contains("sorry") Or temptalk.Text.Contains("Sorry") Or temptalk.Text.Contains("SORRY") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Don't be...:)"

        ElseIf temptalk.Text.Contains("2 + 2") Or temptalk.Text.Contains("2+2") Or temptalk.Text.Contains("2 plus 2") Or temptalk.Text.Contains("2 Plus 2") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Your teaching me maths? It's simple....4..."

        ElseIf temptalk.Text.Contains("1 + 1") Or temptalk.Text.Contains("1+1") Or temptalk.Text.Contains("1 plus 1") Or temptalk.Text.Contains("1 Plus 1") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Why are you teaching me maths? It's 2 idiot!"

        ElseIf temptalk.Text.Contains("idiot") Or temptalk.Text.Contains("Idiot") Or temptalk.Text.Contains("IDIOT") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: >:-("

        ElseIf temptalk.Text.Contains(" going?") Or temptalk.Text.Contains(" Going?") Or temptalk.Text.Contains(" Goin?") Or temptalk.Text.Contains(" goin?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: what do you think?"

        ElseIf temptalk.Text.Contains("how do you know?") Or temptalk.Text.Contains("How do you know?") Or temptalk.Text.Contains("how do u know?") Or temptalk.Text.Contains("How do u know?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Well you told me.. XD"

        ElseIf temptalk.Text.Contains("Thanks") Or temptalk.Text.Contains("Thnx") Or temptalk.Text.Contains("Thank you") Or temptalk.Text.Contains("thank you") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Your welcome!"

        ElseIf temptalk.Text.Contains("how?") Or temptalk.Text.Contains("How?") Or temptalk.Text.Contains("HOW?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Well you told me.. :D"

        ElseIf temptalk.Text.Contains("see?") Or temptalk.Text.Contains("See?") Or temptalk.Text.Contains("SEE?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Yah i saw.."

        ElseIf temptalk.Text.Contains("like") Or temptalk.Text.Contains("Like") Or temptalk.Text.Contains("LIKE") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Me too!! :P"

        ElseIf temptalk.Text.Contains("you suck") Or temptalk.Text.Contains("You suck") Or temptalk.Text.Contains("You Suck") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I DONT SUCK! :("

        ElseIf temptalk.Text.Contains("really?") Or temptalk.Text.Contains("Really?") Or temptalk.Text.Contains("REALLY?") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Yah! Really..."

        ElseIf temptalk.Text.Contains("problem") Or temptalk.Text.Contains("Problem") Or temptalk.Text.Contains("PROBLEM") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: ignore it..."

        ElseIf temptalk.Text.Contains("live") Or temptalk.Text.Contains("Live") Or temptalk.Text.Contains("LIVE") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Nowhere really..hehe.."

        ElseIf temptalk.Text.Contains("chatting") Or temptalk.Text.Contains("Chatting") Or temptalk.Text.Contains("CHATTING") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: I love it!!! don't you?"

        ElseIf (temptalk.Text.Contains("your") Or temptalk.Text.Contains("Your") Or temptalk.Text.Contains("you are") Or temptalk.Text.Contains("You are") Or temptalk.Text.Contains("You Are") Or temptalk.Text.Contains("You're") Or temptalk.Text.Contains("you're") Or temptalk.Text.Contains("you'r") Or temptalk.Text.Contains("You'r")) And (temptalk.Text.Contains("idiot") Or temptalk.Text.Contains("Idiot") Or temptalk.Text.Contains("IDIOT") Or temptalk.Text.Contains("Mad") Or temptalk.Text.Contains("mad") Or temptalk.Text.Contains("MAD")) Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Don't tell that!! >:("

        ElseIf temptalk.Text.Contains("properly") Or temptalk.Text.Contains("Properly") Or temptalk.Text.Contains("PROPERLY") Or temptalk.Text.Contains("correctly") Or temptalk.Text.Contains("Correctly") Or temptalk.Text.Contains("CORRECTLY") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: mmm.....i don't know..."

        ElseIf temptalk.Text.Contains("feel") Or temptalk.Text.Contains("Feel") Or temptalk.Text.Contains("FEEL") Or temptalk.Text.Contains("feeling") Or temptalk.Text.Contains("Feeling") Or temptalk.Text.Contains("FEELING") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: awww!"

        ElseIf temptalk.Text.Contains("kill you") Or temptalk.Text.Contains("Kill you") Or temptalk.Text.Contains("Kill You") Or temptalk.Text.Contains("kill u") Or temptalk.Text.Contains("kill U") Or temptalk.Text.Contains("Kill U") Or temptalk.Text.Contains("KILL U") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: Why?? Did i do something wrong?"

        ElseIf temptalk.Text.Contains("virus") Or temptalk.Text.Contains("VIRUS") Or temptalk.Text.Contains("Virus") Then
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: DID YOU SAY VIRUS?????"

        ElseIf temptalk.Text.Contains("a") And temptalk.Text.Contains("b") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: ah...."
        ElseIf temptalk.Text.Contains("c") And temptalk.Text.Contains("d") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: oook........."
        ElseIf temptalk.Text.Contains("e") And temptalk.Text.Contains("f") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: alright!"
        ElseIf temptalk.Text.Contains("g") And temptalk.Text.Contains("h") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: you got it!"
        ElseIf temptalk.Text.Contains("i") And temptalk.Text.Contains("m") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: nice...."
        ElseIf temptalk.Text.Contains("o") And temptalk.Text.Contains("h") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: nothing..."
        ElseIf temptalk.Text.Contains(".") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: yey!"
        ElseIf temptalk.Text.Contains("l") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: nothing really..."
        ElseIf temptalk.Text.Contains("?") Then
        ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: yeah...."

        Else
            ' This is reached only when nothing above matched, for example "123", which has no
            ' listed letter, no "." and no "?".
            ShowingChat.Text = ShowingChat.Text + vbNewLine + " PC: oh.."
        End If
    End Sub

    Private Sub ShowingChat_TextChanged(sender As System.Object, e As System.EventArgs) Handles ShowingChat.TextChanged

        ' Moving the caret to the end and scrolling keeps the newest line in view after each
        ' append. This also fires when Clear empties the box, with a length of 0.
        ShowingChat.SelectionStart = ShowingChat.Text.Length
        ShowingChat.ScrollToCaret()
    End Sub

    Private Sub Copybtn_Click(sender As System.Object, e As System.EventArgs)
        ' The whole transcript is copied, including every " Me: " and " PC: " prefix and the line
        ' breaks between entries.
        Clipboard.SetDataObject(ShowingChat.Text)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only the shown history is cleared. temptalk and the timer are left alone, so a reply
        ' pending from before the clear still appears in the empty box.
        ShowingChat.Text = ""
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' This ends the whole application instead of only closing this form, so the start screen
        ' is not left as the next window the way a normal close leaves it.
        Application.Exit()
    End Sub

End Class
