<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chatbox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chatbox))
        Me.ShowingChat = New System.Windows.Forms.TextBox()
        Me.Enterchat = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.temptalk = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Send = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ShowingChat
        '
        Me.ShowingChat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShowingChat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ShowingChat.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShowingChat.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowingChat.HideSelection = False
        Me.ShowingChat.Location = New System.Drawing.Point(12, 45)
        Me.ShowingChat.Multiline = True
        Me.ShowingChat.Name = "ShowingChat"
        Me.ShowingChat.ReadOnly = True
        Me.ShowingChat.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ShowingChat.Size = New System.Drawing.Size(566, 166)
        Me.ShowingChat.TabIndex = 3
        '
        'Enterchat
        '
        Me.Enterchat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Enterchat.Location = New System.Drawing.Point(12, 222)
        Me.Enterchat.Name = "Enterchat"
        Me.Enterchat.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Enterchat.Size = New System.Drawing.Size(431, 20)
        Me.Enterchat.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'temptalk
        '
        Me.temptalk.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.temptalk.Location = New System.Drawing.Point(12, 45)
        Me.temptalk.Name = "temptalk"
        Me.temptalk.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.temptalk.Size = New System.Drawing.Size(566, 20)
        Me.temptalk.TabIndex = 6
        Me.temptalk.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = My.Resources.Resources.cancel
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(520, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 27)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Exit"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = My.Resources.Resources.comments_delete
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 27)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Clear"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Send
        '
        Me.Send.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Send.Image = My.Resources.Resources.comment_edit
        Me.Send.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Send.Location = New System.Drawing.Point(449, 217)
        Me.Send.Name = "Send"
        Me.Send.Padding = New System.Windows.Forms.Padding(30, 0, 20, 0)
        Me.Send.Size = New System.Drawing.Size(129, 28)
        Me.Send.TabIndex = 1
        Me.Send.Text = "Send"
        Me.Send.UseVisualStyleBackColor = True
        '
        'Chatbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 254)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.temptalk)
        Me.Controls.Add(Me.Send)
        Me.Controls.Add(Me.Enterchat)
        Me.Controls.Add(Me.ShowingChat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(600, 288)
        Me.Name = "Chatbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chatbox"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShowingChat As System.Windows.Forms.TextBox
    Friend WithEvents Send As System.Windows.Forms.Button
    Friend WithEvents Enterchat As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents temptalk As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
