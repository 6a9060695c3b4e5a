Imports Phan_mem_ban_ao_quan.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Public Sub Main_window_builds_with_its_menu_rooms_and_images()
        ' Reading the default instance constructs the window without showing it. These checks
        ' therefore cover what construction builds, not anything done when the form is first
        ' shown.
        Dim main As QL_ban_hang = MyProject.Forms.QL_ban_hang
        Assert.StartsWith("Phần mềm quản lý Hotel", main.Text)
        Assert.Equal(8, main.MenuStrip1.Items.Count)
        Assert.Equal({"Khu 01", "Khu 02", "Khu 03"}, main.TabControl2.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Assert.NotNull(main.bt_ban_60.BackgroundImage)
        Assert.NotNull(main.Icon)
    End Sub
End Class
