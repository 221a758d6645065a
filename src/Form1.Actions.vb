Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Wait_Time_For_Resource As System.Windows.Forms.TextBox
    Friend WithEvents Auto_jashn As System.Windows.Forms.CheckBox
    Friend WithEvents D_sakht As System.Windows.Forms.DataGridView
    Friend WithEvents Tribe As System.Windows.Forms.TextBox

    ' The top row of the hidden panels, where Runing_ and end_counter stand; T_Run and Logs use it.
    Private Const maxCH As Integer = 9

    ''' <summary>
    ''' Reports whether settlement newdid_0 already has a queued row, matching column 2 of a grid.
    ''' Romans check the resource grid for ids below 19 and the building grid otherwise; other
    ''' tribes always check only the resource grid.
    ''' </summary>
    Private Function time_check(ByVal newdid_0 As String, ByVal id As String) As Boolean
        On Error Resume Next
        Dim found As Boolean = False
        If Tribe.Text.ToLower = "romans" Then
            If CInt(id) < 19 Then
                ' The loop stops one row short of Rows.Count, so the grid's last row is never
                ' compared.
                For b = 0 To Time_Resource.Rows.Count - 2
                    If Time_Resource.Rows(b).Cells(2).Value.ToString = newdid_0 Then found = True
                Next
            Else
                For b = 0 To Time_Building.Rows.Count - 2
                    If Time_Building.Rows(b).Cells(2).Value.ToString = newdid_0 Then found = True
                Next
            End If
        End If

        If Tribe.Text.ToLower <> "romans" Then
            For b = 0 To Time_Resource.Rows.Count - 2
                If Time_Resource.Rows(b).Cells(2).Value.ToString = newdid_0 Then found = True
            Next
        End If

        Return found
    End Function

    ''' <summary>
    ''' Both arguments are ByRef, so the caller's index moves back with the removal. For example,
    ''' removing row 3 sets i to 2, and the caller's Next lands on 3, which now holds the old row 4.
    ''' </summary>
    Private Sub Remove_current_task(ByRef d As DataGridView, ByRef i As Integer)
        On Error Resume Next
        d.Rows.RemoveAt(i)
        i = i - 1
    End Sub
    Public Sub add_to_time(ByVal newdid_a As String, ByVal id_a As String, ByVal tim As String)
        On Error Resume Next
        ' With Auto_jashn ticked, the caller's time is replaced by the wait time from the text
        ' box.
        If Auto_jashn.Checked Then tim = Wait_Time_For_Resource.Text
        Dim list_v() As String
        If CheckBox10.Checked Then Exit Sub
        Dim queued As Boolean = time_check(newdid_a, id_a)
        get_c_v()
        ' A settlement already queued is not added again, so each settlement has at most one row
        ' per grid.
        If queued Then Exit Sub
        ' The column order is name, time, settlement, id; column 2 is the settlement that
        ' time_check compares against.
        list_v = New String() {V_Name.Text, tim, newdid_a, id_a}
        If Tribe.Text.ToLower = "romans" Then 'for roman
            If CInt(id_a) < 19 Then
                Time_Resource.Rows.Add(list_v)
                ' Both grids are re-sorted by column 0 ascending after every Roman insert,
                ' whichever grid got the row.
                Time_Resource.Sort(Time_Resource.Columns(0), ListSortDirection.Ascending)
                Time_Building.Sort(Time_Building.Columns(0), ListSortDirection.Ascending)
            Else
                Time_Building.Rows.Add(list_v)
                Time_Resource.Sort(Time_Resource.Columns(0), ListSortDirection.Ascending)
                Time_Building.Sort(Time_Building.Columns(0), ListSortDirection.Ascending)
            End If
        End If

        ' Non-Roman tribes share one queue, so every id goes to the resource grid.
        If Tribe.Text.ToLower <> "romans" Then
            Time_Resource.Rows.Add(list_v)
            Time_Resource.Sort(Time_Resource.Columns(0), ListSortDirection.Ascending)
        End If

    End Sub

    ''' <summary>
    ''' Reads the current village from the page in WebBrowser1: the village list's active link
    ''' whose href carries newdid=. Its text goes to V_Name and the number after newdid= to newdid.
    ''' With no page, or no such link, both stay as they are.
    ''' </summary>
    Private Sub get_c_v() Handles Button51.Click
        On Error Resume Next
        If WebBrowser1.Document Is Nothing Then Exit Sub
        For Each lnk As HtmlElement In WebBrowser1.Document.GetElementsByTagName("a")
            Dim m = System.Text.RegularExpressions.Regex.Match(lnk.GetAttribute("href"), "newdid=(\d+)")
            If lnk.GetAttribute("className").Contains("active") And m.Success Then
                V_Name.Text = lnk.InnerText
                newdid.Text = m.Groups(1).Value
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Button161_Click(sender As Object, e As EventArgs) Handles Button161.Click
        Logs.Visible = Not Logs.Visible
    End Sub

    Private Sub Button160_Click(sender As Object, e As EventArgs) Handles Button160.Click
        alarm_pic.Visible = False
        My.Computer.Audio.Stop()
    End Sub

    ' The help file ships beside Valnozo.exe.
    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click
        RichTextBox3.Text = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "Help.txt"))
        dont_save1.Visible = False
    End Sub

    ''' <summary>
    ''' Stage-2 plans of GroupBox23: the maximum levels up_1 to up_8 of the main building,
    ''' warehouse, granary, rally point, barracks, academy, smithy and stable.
    ''' </summary>
    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click, Button96.Click, Button97.Click
        Dim plan() As String = Split("20 10 10 1 10 5 3 10")
        If sender Is Button96 Then plan = Split("10 10 10 1 0 0 0 0")
        If sender Is Button97 Then plan = Split("20 20 20 20 20 20 20 20")
        Dim ups() As TextBox = {up_1, up_2, up_3, up_4, up_5, up_6, up_7, up_8}
        For i = 0 To 7
            ups(i).Text = plan(i)
        Next
    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click
        up_2.Text = "20"
        up_3.Text = "20"
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        Tozih_1.Visible = Not Tozih_1.Visible
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        tozih_aval_app.Visible = Not tozih_aval_app.Visible
    End Sub

    Private Sub ANti_Bot_show_Click(sender As Object, e As EventArgs) Handles ANti_Bot_show.Click
        hiden_group.Visible = Not hiden_group.Visible
    End Sub

    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.Click
        ragbari.Text = ""
    End Sub

    Private Sub Label163_Click(sender As Object, e As EventArgs) Handles Label163.Click
        TabControl1.SelectedTab = TabPage23
    End Sub

    Private Sub Label162_Click(sender As Object, e As EventArgs) Handles Label162.Click
        alert_sakht.Visible = False
    End Sub

    Private Sub Label60_Click(sender As Object, e As EventArgs) Handles Label60.Click
        version1.Text = My.Application.Info.Version.ToString
    End Sub

    ' A click on a field's caption puts the focus in that field.
    Private Sub Label151_Click(sender As Object, e As EventArgs) Handles Label151.Click, Label137.Click, c_hour.Click, Label136.Click, c_min.Click, c_sec.Click, Label75.Click
        dont_save_3_stop_time.Focus()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        V_ID.Focus()
    End Sub

    Private Sub Label64_Click(sender As Object, e As EventArgs) Handles Label64.Click, Label65.Click
        V_Name.Focus()
    End Sub

    Private Sub Label66_Click(sender As Object, e As EventArgs) Handles Label66.Click, Label28.Click
        gh_cnt.Focus()
    End Sub

    Private Sub Label98_Click(sender As Object, e As EventArgs) Handles Label98.Click
        TextBox24.Focus()
    End Sub

    Private Sub Label158_Click(sender As Object, e As EventArgs) Handles Label158.Click
        TextBox6.Focus()
    End Sub

    Private Sub Label97_Click(sender As Object, e As EventArgs) Handles Label97.Click
        advan_az.Focus()
    End Sub

    Private Sub Label96_Click(sender As Object, e As EventArgs) Handles Label96.Click
        advan_ta.Focus()
    End Sub

    Private Sub Wait_for_run_complate_Click(sender As Object, e As EventArgs) Handles Wait_for_run_complate.Click
        max_wait.Focus()
    End Sub

    Private Sub bikar_Click(sender As Object, e As EventArgs) Handles bikar.Click
        bikar_ta.Focus()
    End Sub

    Private Sub esterahat_cnt_Click(sender As Object, e As EventArgs) Handles esterahat_cnt.Click
        esterahat_max.Focus()
    End Sub

    Private Function remove_full(ByVal wb As WebBrowser, ByVal remove_lnk As String, ByVal n_newdid As String)
        On Error Resume Next
        ' The grid stays hidden while rows are removed and is shown again once both passes finish.
        D_sakht.Visible = False
        Dim lnk_nwdid As String
        Dim rowc As Integer
        Dim z As Integer = 1
        Dim t, j, s As Integer
        Dim newdidt As String

        ' Rows are scanned from the last one, so RemoveAt shifts only rows already scanned.
        ' The scan is repeated 20 times.
        Do
            rowc = D_sakht.Rows.Count
            For t = rowc - 1 To 0 Step -1
                lnk_nwdid = Convert.ToString(D_sakht.Rows(t).Cells(0).Value)
                ' A doubled settlement suffix is collapsed before comparing. With n_newdid "k",
                ' the text "k&k" becomes "k".
                lnk_nwdid = Replace(lnk_nwdid, n_newdid & "&" & n_newdid, n_newdid)
                If lnk_nwdid = remove_lnk Then
                    D_sakht.Rows.RemoveAt(t)
                End If

                If lnk_nwdid = remove_lnk & n_newdid Then
                    D_sakht.Rows.RemoveAt(t)
                End If
            Next

            z = z + 1
        Loop Until z > 20


        ' DoEvents lets the form handle pending messages between passes.
        For j = 1 To 20
            Application.DoEvents()
            For s = D_sakht.Rows.Count - 1 To 0 Step -1
                lnk_nwdid = Convert.ToString(D_sakht.Rows(s).Cells(0).Value)
                lnk_nwdid = Replace(lnk_nwdid, n_newdid & "&" & n_newdid, n_newdid)
                newdidt = remove_lnk & "newdid=" & newdid.Text
                If lnk_nwdid = newdidt Then
                    ' Links ending in "newdid=" plus the label's settlement are removed only when
                    ' Auto_jashn is unticked.
                    If Not Auto_jashn.Checked Then D_sakht.Rows.RemoveAt(s)
                End If
            Next
        Next

        D_sakht.Visible = True
        Return Nothing
    End Function


End Class
