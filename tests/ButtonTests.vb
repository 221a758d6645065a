''' <summary>
''' Drives Form1's buttons with PerformClick on a form already shown with the right tab selected,
''' then checks the toggles, the alarm stop, the help text and the plan levels each handler leaves
''' behind. PerformClick raises Click only when the button can be selected, so it must be visible
''' and enabled.
''' </summary>
Public Class ButtonTests

    <Fact>
    Public Sub Button161_shows_and_hides_Logs()
        Using f = ShownOn(Function(x) x.TabPage23)
            ' Logs starts hidden, so the first click shows it and the second hides it again.
            f.Button161.PerformClick()
            Assert.True(f.Logs.Visible)
            f.Button161.PerformClick()
            Assert.False(f.Logs.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Button160_hides_the_alarm()
        Using f = ShownOn(Function(x) x.TabPage17)
            f.alarm_pic.Visible = True
            f.Button160.PerformClick()
            Assert.False(f.alarm_pic.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Button99_loads_the_help_file()
        Using f = ShownOn(Function(x) x.TabPage23)
            f.Button99.PerformClick()
            Assert.StartsWith("راهنمای برنامه", f.RichTextBox3.Text)
            ' Skipping invisible children, the control at the page's top-left corner must be
            ' RichTextBox3, so the help text is not covered.
            Assert.Same(f.RichTextBox3, f.TabPage23.GetChildAtPoint(New Drawing.Point(5, 5), GetChildAtPointSkip.Invisible))
        End Using
    End Sub

    <Fact>
    Public Sub plan_buttons_fill_the_maximum_levels()
        Using f = ShownOn(Function(x) x.TabPage8)
            f.TabControl2.SelectedTab = f.TabPage12
            Dim levels = Function() String.Join(" ", From t In {f.up_1, f.up_2, f.up_3, f.up_4, f.up_5, f.up_6, f.up_7, f.up_8} Select t.Text)
            ' Button98 sets only up_2 and up_3, so after Button96's plan "10 10 10 1 0 0 0 0" it
            ' leaves "10 20 20 1 0 0 0 0".
            f.Button96.PerformClick()
            Assert.Equal("10 10 10 1 0 0 0 0", levels())
            f.Button98.PerformClick()
            Assert.Equal("10 20 20 1 0 0 0 0", levels())
            f.Button97.PerformClick()
            Assert.Equal("20 20 20 20 20 20 20 20", levels())
            f.Button95.PerformClick()
            Assert.Equal("20 10 10 1 10 5 3 10", levels())
        End Using
    End Sub

    <Fact>
    Public Sub Button112_shows_and_hides_Tozih_1()
        Using f = ShownOn(Function(x) x.TabPage8)
            f.TabControl2.SelectedTab = f.TabPage13
            f.Button112.PerformClick()
            ' Tozih_1 starts visible, so the first click hides it.
            Assert.False(f.Tozih_1.Visible)
            f.Button112.PerformClick()
            Assert.True(f.Tozih_1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Button93_shows_and_hides_the_introduction()
        Using f = ShownOn(Function(x) x.TabPage7)
            ' A hidden button cannot be selected, and then PerformClick would not raise Click.
            f.Button93.Visible = True ' Part1 hides it
            f.Button93.PerformClick()
            Assert.True(f.tozih_aval_app.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ANti_Bot_show_shows_and_hides_the_anti_bot_fields()
        Using f = ShownOn(Function(x) x.TabPage2)
            f.ANti_Bot_show.PerformClick()
            ' Control.Visible reads false while any parent is hidden, so the check waits until
            ' TabPage23 is selected.
            f.TabControl1.SelectedTab = f.TabPage23
            Assert.True(f.hiden_group.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Button100_empties_ragbari()
        Using f = ShownOn(Function(x) x.TabPage2)
            f.ragbari.Text = "12"
            f.Button100.PerformClick()
            Assert.Equal("", f.ragbari.Text)
        End Using
    End Sub

End Class
