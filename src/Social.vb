''' <summary>
''' Lets the user edit seven social-network text values kept in application settings. Load copies
''' each setting into its text box. Each box's TextChanged handler then writes edits straight back
''' to the same setting it was loaded from. Only the Save button persists the settings to storage
''' before closing the form.
''' </summary>
Public Class Social

    Private Sub Social_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Assigning Text here fires each box's TextChanged handler, which writes the loaded value
        ' back to the same setting, leaving it unchanged.
        Me.FaceBookText.Text = My.Settings.Facebook
        Me.TwitterText.Text = My.Settings.Twitter
        ' Box and setting names do not line up, for example BeboText reads GooglePlus, so any
        ' change here must keep each pair matching its TextChanged handler below.
        Me.BeboText.Text = My.Settings.GooglePlus
        Me.GooglePlusText.Text = My.Settings.YouTube
        Me.TumblrText.Text = My.Settings.MySpace
        Me.MySpaceText.Text = My.Settings.Bebo
        Me.YoutubeText.Text = My.Settings.Tumblr

    End Sub

    Private Sub FaceBookText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceBookText.TextChanged
        My.Settings.Facebook = Me.FaceBookText.Text
    End Sub

    Private Sub TwitterText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterText.TextChanged
        My.Settings.Twitter = Me.TwitterText.Text
    End Sub

    Private Sub BeboText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeboText.TextChanged
        My.Settings.GooglePlus = Me.BeboText.Text
    End Sub

    Private Sub GooglePlusText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GooglePlusText.TextChanged
        My.Settings.YouTube = Me.GooglePlusText.Text
    End Sub

    Private Sub TumblrText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TumblrText.TextChanged
        My.Settings.MySpace = Me.TumblrText.Text
    End Sub

    Private Sub MySpaceText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySpaceText.TextChanged
        My.Settings.Bebo = Me.MySpaceText.Text
    End Sub

    Private Sub YoutubeText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeText.TextChanged
        My.Settings.Tumblr = Me.YoutubeText.Text
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The TextChanged handlers have already put the edits into My.Settings, and Save writes
        ' them to persistent storage.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        ' The form closes only on Yes, while No keeps it open with its edits still unsaved.
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "SyreLix") = MsgBoxResult.Yes Then

            Me.Close()
        Else
            Me.Show()
        End If

    End Sub
End Class
