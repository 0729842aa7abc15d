Public Class Instructions

    'Form Load Event
    Private Sub Instructions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This Procedure Controls the icon for the form.
        Me.Icon = My.Resources.Bomb_Icon
    End Sub

    'Exit Sub Routine
    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        ' Closes only this form; unlike Game_Over, no menu is reshown here.
        Me.Close()
    End Sub

End Class
