Imports System.IO
Imports System.Net
Imports Microsoft.Win32

Partial Public Class accueil
    Inherits System.Windows.Forms.Form

#Region "Refonte GBU"

#Region "Db Registry"

    ''' <summary>
    ''' Loads the full series list into series_listbox, then reads HKCU\IS_GBU to choose which info
    ''' page base_webbrowser shows. The list is filled before the registry check, so it appears
    ''' whatever the check finds. The db_*_Click handlers below repeat the same download and
    ''' parsing, so a change to the response format must be made in each of them.
    ''' </summary>
    Private Sub refresh_bdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles refresh_bdd.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' OpenRead blocks the UI thread until the server answers. A network error throws out of
        ' the handler before the Clear below runs, so the previous list stays on screen.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/series_sel.php"))
        Dim source As Object
        ' source is declared as Object, so the String from ReadToEnd is handled late-bound by Mid,
        ' Len and Split below.
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        ' The response is read as quoted titles joined by quote, comma, space, quote. Mid drops
        ' the first and last characters, whatever they are: "Alpha", "Beta" becomes Alpha", "Beta,
        ' and Split then gives Alpha and Beta. A two-character response yields one empty item. A
        ' shorter one makes the Mid length negative, and Mid throws.
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next

        ' This URI is only used when no IS_GBU key exists.
        Dim GBU_PasAJour As System.Uri

        Dim gbu_reg As RegistryKey
        ' OpenSubKey opens the key read-only and returns Nothing when it does not exist. That
        ' Nothing is the only thing that selects the demo page.
        gbu_reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("IS_GBU")


        If IsNothing(gbu_reg) Then

            GBU_PasAJour = New System.Uri("http://www.gestibulles.example/base/gbu_base_infos.php?license=demo")
            ' Navigate is asynchronous: the page loads after the handler returns, and Update only
            ' repaints the control.
            Me.base_webbrowser.Navigate(GBU_PasAJour)
            Me.base_webbrowser.Update()

        Else
            Dim resultat As Long
            Dim name As String
            Dim l As Integer
            Dim serial As String
            Dim GBU_AJour As System.Uri

            ' GetValue returns Nothing for a missing value. Len(Nothing) is 0, so a key without
            ' Name is checked as if the name were empty.
            name = gbu_reg.GetValue("Name")
            serial = gbu_reg.GetValue("Serial")
            l = Len(name)
            ' The expected serial depends only on the name's length, not its characters. The
            ' product is a Long with overflow checking, so with this constant a name of about 3630
            ' characters or more throws an OverflowException instead of failing the check.
            resultat = (l + 5) * 2537881579968412L

            ' Comparing the Long with the String value converts the text to a number. A Serial
            ' that is not numeric throws an InvalidCastException rather than reaching the Else
            ' branch.
            If (resultat = serial) Then
                ' The registered name goes into the query string, so the page shown depends on the
                ' license name.
                GBU_AJour = New System.Uri("http://www.gestibulles.example/base/gbu_base_infos.php?license=" & name & "")
                Me.base_webbrowser.Navigate(GBU_AJour)
                Me.base_webbrowser.Update()
            Else
                ' gbu_reg is repointed at the HKCU root, because DeleteSubKey must be called on
                ' the parent of IS_GBU.
                gbu_reg = Microsoft.Win32.Registry.CurrentUser
                ' With True, a key that has already disappeared raises an exception. DeleteSubKey
                ' also refuses a key that has subkeys of its own. Once the key is gone, the next
                ' click takes the demo branch.
                gbu_reg.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)

            End If


        End If

    End Sub

    ''' <summary>
    ''' Same download and parsing as refresh_bdd_Click, but from getseries.php with the letter in
    ''' the query string, and without the registry check. Each letter handler differs from this one
    ''' only in that letter.
    ''' </summary>
    Private Sub db_b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_b.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' The letter is sent in lowercase, and the server decides which series match it.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=b"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        ' The client is disposed only after the whole body has been read and the reader closed.
        webclient.Dispose()
        ' Clearing happens only after a successful download, so a failed request leaves the
        ' previous letter's list visible.
        Me.series_listbox.Items.Clear()
        ' A title that itself contains the quote, comma, space, quote sequence would be split into
        ' two list entries.
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            ' Titles are added in the order the server sends them.
            Me.series_listbox.Items.Add(titre)
        Next

    End Sub

    Private Sub db_c_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_c.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' Only the query letter differs from db_b_Click.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=c"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_d_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_d.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=d"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        ' An empty reply from the server makes Mid throw here, and the exception leaves the
        ' handler before the loop.
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_e_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_e.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=e"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_f_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_f.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' Both the reader and the client are closed before the list is touched, so the UI update
        ' does not depend on the connection.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=f"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_g_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_g.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=g"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_h_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_h.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=h"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_i_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_i.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' The call waits on the network, so the form does not respond until the reply for this
        ' letter arrives.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=i"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_j_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_j.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=j"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_k_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_k.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=k"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_l_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_l.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' Same parsing rule as above: outer characters dropped, then split on the quote-separated
        ' delimiter.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=l"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_m_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_m.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=m"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_n_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_n.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=n"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_o_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_o.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' Clicking the same letter twice downloads the list again, because nothing is cached
        ' between clicks.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=o"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_p_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_p.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=p"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_q_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_q.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=q"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_r_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_r.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' The list is rebuilt from scratch, so it never mixes titles from two letters.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=r"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_s_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_s.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=s"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_t_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_t.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=t"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_u_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_u.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        ' The browser page is left unchanged by the letter handlers; only refresh_bdd_Click
        ' navigates it.
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=u"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    Private Sub db_v_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_v.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=v"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

    ''' <summary>
    ''' This is the last letter handler here, and it follows the same steps as db_b_Click.
    ''' </summary>
    Private Sub db_w_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles db_w.Click
        Dim webclient As New WebClient
        Dim CP As StreamReader
        CP = New StreamReader(webclient.OpenRead("http://www.gestibulles.example/base/getseries.php?lettre=w"))
        Dim source As Object
        source = CP.ReadToEnd
        CP.Close()
        webclient.Dispose()
        Me.series_listbox.Items.Clear()
        Dim list As Object = Split(Mid(source, 2, Len(source) - 2), """, """)
        For Each titre As Object In list
            Me.series_listbox.Items.Add(titre)
        Next
    End Sub

#End Region

#End Region


End Class
