''' <summary>
''' Builds Form1 without showing it and checks the layout: tab order, grid columns, where each grid
''' sits, and that every control field is placed inside the form. It also checks add_to_time. Romans
''' go to a grid chosen by id, other tribes go to Time_Resource, and a settlement already queued, or
''' a ticked CheckBox10, adds nothing.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Form1_holds_its_tabs_grids_and_every_control()
        Using f As New Form1()
            Assert.Equal({f.TabPage7, f.TabPage2, f.TabPage1, f.TabPage8, f.TabPage17, f.TabPage23}, f.TabControl1.TabPages.Cast(Of TabPage)())
            Assert.Equal({f.TabPage11, f.TabPage12, f.TabPage13}, f.TabControl2.TabPages.Cast(Of TabPage)())
            Assert.Same(f.TabPage3, f.TabControl4.TabPages(0))
            Assert.Same(f.SplitContainer1, f.TabControl1.Parent.Parent)
            Assert.Same(f, f.SplitContainer1.Parent)
            Assert.Equal({f.Village_name, f.time_R, f.newdid_r, f.id_r}, f.Time_Resource.Columns.Cast(Of DataGridViewColumn)())
            Assert.Equal({f.DataGridViewTextBoxColumn1, f.DataGridViewTextBoxColumn2, f.DataGridViewTextBoxColumn3, f.DataGridViewTextBoxColumn4},
                         f.Time_Building.Columns.Cast(Of DataGridViewColumn)())
            Assert.Equal({f.a1, f.Column1, f.Column2}, f.D_sakht.Columns.Cast(Of DataGridViewColumn)())
            For Each g As Control In {f.D_sakht, f.Time_Resource, f.Time_Building}
                Assert.True(f.TabPage2.Contains(g), g.Name)
            Next
            Assert.Same(f.Stat00, f.Stat.Owner)
            ' Every control InitializeComponent creates stands inside the form.
            For Each fld In GetType(Form1).GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                Dim c = TryCast(fld.GetValue(f), Control)
                If c IsNot Nothing Then Assert.True(f.Contains(c), fld.Name)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Joins each row's cells with "|" and skips the new-row placeholder. For example, name "v",
    ''' time "t", settlement "1" and id "18" give "v|t|1|18".
    ''' </summary>
    Private Shared Function Queued(g As DataGridView) As String()
        Return (From r As DataGridViewRow In g.Rows Where Not r.IsNewRow
                Select String.Join("|", From c As DataGridViewCell In r.Cells Select CStr(c.Value))).ToArray()
    End Function

    <Fact>
    Public Sub add_to_time_sends_roman_ids_by_number_and_other_tribes_to_resources()
        Using f As New Form1()
            f.V_Name.Text = "v"
            f.Tribe.Text = "Romans"
            ' With Romans, id 18 is below 19 and goes to Time_Resource, while id 19 goes to
            ' Time_Building.
            f.add_to_time("1", "18", "t")
            f.add_to_time("2", "19", "t")
            Assert.Equal({"v|t|1|18"}, Queued(f.Time_Resource))
            Assert.Equal({"v|t|2|19"}, Queued(f.Time_Building))
            f.Tribe.Text = "Gauls"
            ' Non-Roman tribes queue every id in Time_Resource, even 25.
            f.add_to_time("3", "25", "t")
            Assert.Equal({"v|t|1|18", "v|t|3|25"}, Queued(f.Time_Resource))
            Assert.Equal({"v|t|2|19"}, Queued(f.Time_Building))
        End Using
    End Sub

    <Fact>
    Public Sub add_to_time_skips_a_queued_settlement_and_stops_with_CheckBox10()
        Using f As New Form1()
            f.Tribe.Text = "Romans"
            f.add_to_time("7", "3", "t")
            ' Settlement "7" is already in column 2, so this row is skipped even though its id and
            ' time differ.
            f.add_to_time("7", "5", "u")
            Assert.Single(Queued(f.Time_Resource))
            f.CheckBox10.Checked = True
            ' CheckBox10 ends add_to_time before the settlement check, so a new settlement is not
            ' queued either.
            f.add_to_time("8", "3", "t")
            Assert.Single(Queued(f.Time_Resource))
        End Using
    End Sub

    <Fact>
    Public Sub add_to_time_takes_the_wait_time_with_Auto_jashn()
        Using f As New Form1()
            f.V_Name.Text = "village"
            f.Wait_Time_For_Resource.Text = "00:05:00"
            f.Auto_jashn.Checked = True
            ' Auto_jashn replaces "01:00:00" with the text box's "00:05:00". Tribe is left empty,
            ' which is not Romans, so the row goes to Time_Resource.
            f.add_to_time("9", "4", "01:00:00")
            Assert.Equal({"village|00:05:00|9|4"}, Queued(f.Time_Resource))
        End Using
    End Sub

End Class
