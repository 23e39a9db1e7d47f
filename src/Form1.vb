''' <summary>
''' Main window; shows the registered owner and organization and changes them.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Loads the registered owner and organization from the Windows NT CurrentVersion key into two
    ''' text boxes when the window loads. It writes both values back only after the user confirms
    ''' with Yes, then reports success. The help and about buttons open Form2 and Form3 as modal
    ''' dialogs.
    ''' </summary>
    Private Const CurrentVersionKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty default fills the box when the value name is absent.
        TextBoxOwner.Text = My.Computer.Registry.GetValue(CurrentVersionKey, "RegisteredOwner", "")
        TextBoxOrganization.Text = My.Computer.Registry.GetValue(CurrentVersionKey, "RegisteredOrganization", "")
    End Sub

    Private Sub ButtonChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChange.Click
        ' Owner is written before organization; any answer other than Yes leaves both values
        ' untouched.
        If MsgBox("Change the registered owner to """ & TextBoxOwner.Text & """ and the registered organization to """ & TextBoxOrganization.Text & """?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            My.Computer.Registry.SetValue(CurrentVersionKey, "RegisteredOwner", TextBoxOwner.Text)
            My.Computer.Registry.SetValue(CurrentVersionKey, "RegisteredOrganization", TextBoxOrganization.Text)
            MsgBox("The registered owner and organization have been changed.", MsgBoxStyle.Information, Me.Text)
        End If
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Form2.ShowDialog()
    End Sub

    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        Form3.ShowDialog()
    End Sub
End Class
