<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Social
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Social))
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.FaceBookText = New System.Windows.Forms.TextBox()
        Me.TwitterText = New System.Windows.Forms.TextBox()
        Me.BeboText = New System.Windows.Forms.TextBox()
        Me.GooglePlusText = New System.Windows.Forms.TextBox()
        Me.TumblrText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MySpaceText = New System.Windows.Forms.TextBox()
        Me.YoutubeText = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(454, 292)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.Location = New System.Drawing.Point(535, 292)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'FaceBookText
        '
        Me.FaceBookText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FaceBookText.Location = New System.Drawing.Point(205, 87)
        Me.FaceBookText.Name = "FaceBookText"
        Me.FaceBookText.Size = New System.Drawing.Size(411, 20)
        Me.FaceBookText.TabIndex = 2
        '
        'TwitterText
        '
        Me.TwitterText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TwitterText.Location = New System.Drawing.Point(204, 113)
        Me.TwitterText.Name = "TwitterText"
        Me.TwitterText.Size = New System.Drawing.Size(411, 20)
        Me.TwitterText.TabIndex = 3
        '
        'BeboText
        '
        Me.BeboText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BeboText.Location = New System.Drawing.Point(204, 139)
        Me.BeboText.Name = "BeboText"
        Me.BeboText.Size = New System.Drawing.Size(411, 20)
        Me.BeboText.TabIndex = 4
        '
        'GooglePlusText
        '
        Me.GooglePlusText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GooglePlusText.Location = New System.Drawing.Point(204, 165)
        Me.GooglePlusText.Name = "GooglePlusText"
        Me.GooglePlusText.Size = New System.Drawing.Size(411, 20)
        Me.GooglePlusText.TabIndex = 5
        '
        'TumblrText
        '
        Me.TumblrText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TumblrText.Location = New System.Drawing.Point(204, 191)
        Me.TumblrText.Name = "TumblrText"
        Me.TumblrText.Size = New System.Drawing.Size(411, 20)
        Me.TumblrText.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Facebook"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Twitter"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Bebo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Google+"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Tumblr"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(603, 78)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Now you can access your favorite social networking sites with just a click. Set yo" & _
            "ur details below and click Save. You can then use the Useful Links option under " & _
            "the View tab to access them."
        '
        'MySpaceText
        '
        Me.MySpaceText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MySpaceText.Location = New System.Drawing.Point(204, 217)
        Me.MySpaceText.Name = "MySpaceText"
        Me.MySpaceText.Size = New System.Drawing.Size(411, 20)
        Me.MySpaceText.TabIndex = 13
        '
        'YoutubeText
        '
        Me.YoutubeText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YoutubeText.Location = New System.Drawing.Point(205, 243)
        Me.YoutubeText.Name = "YoutubeText"
        Me.YoutubeText.Size = New System.Drawing.Size(411, 20)
        Me.YoutubeText.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 23)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "MySpace"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(40, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 23)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "YouTube"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Social
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 327)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.YoutubeText)
        Me.Controls.Add(Me.MySpaceText)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TumblrText)
        Me.Controls.Add(Me.GooglePlusText)
        Me.Controls.Add(Me.BeboText)
        Me.Controls.Add(Me.TwitterText)
        Me.Controls.Add(Me.FaceBookText)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Social"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FWB - Social Media Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents FaceBookText As System.Windows.Forms.TextBox
    Friend WithEvents TwitterText As System.Windows.Forms.TextBox
    Friend WithEvents BeboText As System.Windows.Forms.TextBox
    Friend WithEvents GooglePlusText As System.Windows.Forms.TextBox
    Friend WithEvents TumblrText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MySpaceText As System.Windows.Forms.TextBox
    Friend WithEvents YoutubeText As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
