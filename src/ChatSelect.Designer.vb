<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChatSelect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChatSelect))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chat = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(134, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select A Chat From The Drop " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Down Below and Then Pres" & _
            "s " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ""Load Chat Button"""
        '
        'Chat
        '
        Me.Chat.FormattingEnabled = True
        Me.Chat.Items.AddRange(New Object() {"Sam Rivers Live", "Evviza Industries", "Alliance Chat", "MB Tech Talk", "The Lizard Lounge", "The Lions Den", "Jastas Live", "PC-Tech", "Blu3Lant3rn", "Atmosphir", "Neag Chat", "Luke Chat", "JR's Chat"})
        Me.Chat.Location = New System.Drawing.Point(12, 130)
        Me.Chat.Name = "Chat"
        Me.Chat.Size = New System.Drawing.Size(162, 21)
        Me.Chat.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(181, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Load Chat"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MSN_Messenger_128x128
        Me.PictureBox1.Location = New System.Drawing.Point(0, -11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 119)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ChatSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 163)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Chat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(311, 199)
        Me.MinimumSize = New System.Drawing.Size(311, 199)
        Me.Name = "ChatSelect"
        Me.Text = "ChatSelect"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chat As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
