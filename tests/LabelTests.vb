''' <summary>
''' Labels have no PerformClick, so these tests raise Click through Control's protected OnClick.
''' They then check the tab, the alert, the version text and the focus that each handler sets.
''' </summary>
Public Class LabelTests

    Private Shared Sub RaiseClick(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Label163_opens_the_help_tab()
        Using f = ShownOn(Function(x) x.TabPage7)
            RaiseClick(f.Label163)
            Assert.Same(f.TabPage23, f.TabControl1.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub Label162_closes_the_build_alert()
        Using f = ShownOn(Function(x) x.TabPage2)
            RaiseClick(f.Label162)
            Assert.False(f.alert_sakht.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Label60_shows_the_version()
        Using f = ShownOn(Function(x) x.TabPage7)
            RaiseClick(f.Label60)
            ' The expected text is Form1's own assembly version, read the same way
            ' My.Application.Info reads it.
            Assert.Equal(GetType(Form1).Assembly.GetName().Version.ToString(), f.version1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub a_caption_puts_the_focus_in_its_field()
        Using f = ShownOn(Function(x) x.TabPage1)
            ' c_min is one of the captions shared by a single handler, so it focuses
            ' dont_save_3_stop_time.
            RaiseClick(f.c_min)
            Assert.True(f.dont_save_3_stop_time.Focused)
            RaiseClick(f.Label65)
            Assert.True(f.V_Name.Focused)
            ' bikar_ta can take focus only while its tab is shown, so TabPage2 is selected first.
            f.TabControl1.SelectedTab = f.TabPage2
            RaiseClick(f.bikar)
            Assert.True(f.bikar_ta.Focused)
        End Using
    End Sub

End Class
