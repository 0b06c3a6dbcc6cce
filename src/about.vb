Imports Microsoft.Win32
''' <summary>
''' About dialog whose buttons hide the form or open the help page, forum or a mail draft through
''' explorer, and whose load step shows the license state read from the current user's IS_GBU
''' registry key.
''' </summary>
Public Class about

    Private Sub exit_about_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exit_about.Click
        ' Hiding rather than closing keeps this form instance and its controls for the next time
        ' it is shown.
        Me.Hide()
    End Sub


    Private Sub web_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles web.Click
        Shell("explorer http://www.gestibulles.example/aide.php", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub support_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles support.Click
        Shell("explorer ""http://www.telnetec.example/forum/index.php&c=8""", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub mail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mail.Click
        Shell("explorer ""mailto:contact@gestibulles.example?subject=A propos de GestiBulles""", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub about_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim key As RegistryKey
        ' OpenSubKey returns Nothing when the key is absent, which is shown as the demo version.
        key = Registry.CurrentUser.OpenSubKey("IS_GBU")
        If key Is Nothing Then
            license.Text = "Version Démo"
        Else
            Dim owner As String = key.GetValue("Name")
            Dim serial As String = key.GetValue("Serial")
            Dim verif_serial As Long
            Dim len_name As Integer

            len_name = Len(owner)
            ' The expected serial depends only on the length of the stored name, plus five, times
            ' a fixed constant, so names of equal length share one value.
            verif_serial = (len_name + 5) * 2537881579968412

            ' The string read from Serial is converted to a number for this comparison.
            If verif_serial = serial Then
                license.Text = "License accordée à " & owner & " - Version Complète"
            Else
                key = Registry.CurrentUser
                ' A mismatch deletes the key, so later loads take the demo branch; True makes the
                ' call throw if the key is already gone.
                key.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
            End If

        End If
    End Sub
End Class
