' Forms are shown one at a time: Mono's Windows Forms runs on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Controls are used as the user uses them: on the shown form, their tab selected.
Module Shown

    Function ShownOn(page As Func(Of Form1, TabPage)) As Form1
        Dim f As New Form1()
        f.Show()
        f.TabControl1.SelectedTab = page(f)
        Return f
    End Function

End Module
