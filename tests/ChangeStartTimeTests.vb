Imports System.Configuration
Imports System.Data.SqlClient
Imports Phan_mem_ban_ao_quan.My

' Needs the SQL Server stand-in (stubs/SqlServer) at the program's configured address.
Public Class ChangeStartTimeTests
    ''' <summary>
    ''' This value is stored as room 3's start before each test. Its 40 seconds let the first test
    ''' check that typing 19:05 keeps them, giving 19:05:40 on the same day.
    ''' </summary>
    Private ReadOnly start As New DateTime(2026, 12, 15, 18, 28, 40)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test and leaves bill1
    ''' holding only room 3's bill.
    ''' </summary>
    Public Sub New()
        ' As the start does: Form1 holds the configured connection string.
        MyProject.Forms.Form1.tx_sql.Text = ConfigurationManager.OpenExeConfiguration(GetType(QL_ban_hang).Assembly.Location).AppSettings.Settings("sql").Value
        ' Assigning Nothing disposes the default dialog, so the next read of
        ' MyProject.Forms.Changti_batdau builds a fresh one, free of text typed by an earlier
        ' test.
        MyProject.Forms.Changti_batdau = Nothing
        Sql("DELETE FROM bill1")
        Sql("INSERT INTO bill1 (ms, batdau) VALUES (@ms, @batdau)", 3, start)
    End Sub

    ' Values for @ms, then @batdau.
    Private Function Sql(ByVal text As String, ByVal ParamArray values As Object()) As Object
        Using cnn As New SqlConnection(MyProject.Forms.Form1.tx_sql.Text), cmd As New SqlCommand(text, cnn)
            For i As Integer = 0 To values.Length - 1
                ' Names are picked by position: one value binds only @ms, and a third value would
                ' overrun the two-name array.
                cmd.Parameters.AddWithValue({"@ms", "@batdau"}(i), values(i))
            Next
            cnn.Open()
            ' ExecuteScalar gives the first column of the first row. It gives Nothing when no row
            ' matches and DBNull.Value for a NULL, and the tests assert on each case.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function StoredStart() As Date
        ' The Object result is converted to Date here, which fails on DBNull, so call this only
        ' while room 3's batdau holds a value.
        Return Sql("SELECT batdau FROM bill1 WHERE ms = @ms", 3)
    End Function

    <Fact>
    Public Sub Room_then_dash_button_shifts_the_start_by_the_typed_time()
        Dim main As QL_ban_hang = MyProject.Forms.QL_ban_hang
        main.Show()
        main.TabControl1.SelectedTab = main.TabPage4
        main.bt_ban_03.PerformClick()
        Assert.Equal("Phòng 03", main.lbl_banchon.Text)
        Dim shown As String = ""
        ' PerformClick below blocks inside the modal dialog, so this timer on the same thread acts
        ' as the user. It reads the prefilled time, types 19:05 and saves.
        Dim typing As New Timer With {.Interval = 300}
        AddHandler typing.Tick, Sub()
                                    typing.Stop()
                                    Dim dialog As Changti_batdau = MyProject.Forms.Changti_batdau
                                    shown = dialog.tx_gio.Text & ":" & dialog.tx_phut.Text
                                    dialog.tx_gio.Text = "19"
                                    dialog.tx_phut.Text = "05"
                                    dialog.bt_luu.PerformClick()
                                End Sub
        typing.Start()
        main.bt_changtibd.PerformClick()   ' the dialog is modal until Lưu closes it
        ' The dialog is prefilled from the stored 18:28:40, showing hours and minutes only.
        Assert.Equal("18:28", shown)
        Assert.Equal(New DateTime(2026, 12, 15, 19, 5, 40), StoredStart())
        Assert.Equal("19:05:40 - 15/12/2026", main.lbl_gio_batdau.Text)
        main.Close()
    End Sub

    <Theory>
    <InlineData("3", Nothing, Nothing)>
    <InlineData("3", "ab", "05")>
    <InlineData("4", "19", "05")>
    Public Sub Unchanged_or_non_numeric_time_or_room_without_bill_writes_nothing(ByVal room As String, ByVal hour As String, ByVal minute As String)
        MyProject.Forms.QL_ban_hang.lbl_ms_ban_chon.Text = room
        Dim dialog As Changti_batdau = MyProject.Forms.Changti_batdau
        dialog.Show()
        If hour IsNot Nothing Then
            dialog.tx_gio.Text = hour
            dialog.tx_phut.Text = minute
        End If
        ' Closed dismisses any message box luudoi raises, so the test cannot hang on one.
        Closed(Sub() Assert.False(dialog.luudoi()))
        Assert.True(dialog.Visible)
        Assert.Equal(start, StoredStart())
        Assert.Null(Sql("SELECT batdau FROM bill1 WHERE ms = @ms", 4))
        dialog.Close()
    End Sub

    <Fact>
    Public Sub Unreadable_start_is_told_and_closes_the_dialog_before_a_save()
        Sql("UPDATE bill1 SET batdau = NULL")
        Dim main As QL_ban_hang = MyProject.Forms.QL_ban_hang
        main.Show()
        main.TabControl1.SelectedTab = main.TabPage4
        main.bt_ban_03.PerformClick()
        Dim before As String = main.lbl_gio_batdau.Text
        ' Were the dialog left open, the user would type a time and save it.
        Dim typing As New Timer With {.Interval = 1000}
        AddHandler typing.Tick, Sub()
                                    typing.Stop()
                                    Dim dialog As Changti_batdau = MyProject.Forms.Changti_batdau
                                    dialog.tx_gio.Text = "19"
                                    dialog.tx_phut.Text = "05"
                                    dialog.bt_luu.PerformClick()
                                    dialog.Close()
                                End Sub
        typing.Start()
        ' Exactly one message box must appear. The click must also return by itself with the
        ' dialog closed, before the 1000 ms timer would type and save.
        Assert.Equal(1, Closed(Sub() main.bt_changtibd.PerformClick()))
        typing.Stop()
        Assert.False(MyProject.Forms.Changti_batdau.Visible)
        Assert.Equal(DBNull.Value, Sql("SELECT batdau FROM bill1 WHERE ms = @ms", 3))
        Assert.Equal(before, main.lbl_gio_batdau.Text)
        main.Close()
    End Sub
End Class
