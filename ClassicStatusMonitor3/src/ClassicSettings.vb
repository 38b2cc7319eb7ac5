' Partial dialog form whose Cancel button dismisses it with a Cancel result; one label is public,
' so code outside the class can reach it.
Partial Public Class ClassicSettings
    Inherits System.Windows.Forms.Form

    '***************
    '
    'Form for entering the Classic UMB settngs and address.
    '
    '***************

    Private WithEvents C2DeviNameLabText As System.Windows.Forms.Label
    Public WithEvents SettingErrorTxtLabel As System.Windows.Forms.Label

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Setting DialogResult before closing gives a caller that opened the form with ShowDialog
        ' Cancel as the outcome.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

End Class
