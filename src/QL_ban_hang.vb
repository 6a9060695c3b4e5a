''' <summary>
''' Acts as the main window. Sixty room buttons share one click handler that records which room is
''' selected. Two more handlers open forms through their default instances: the start-time dialog
''' modally and the version window without blocking.
''' </summary>
Public Class QL_ban_hang

    ''' <summary>
    ''' The room number comes from the button's own name. A new room button must be named bt_ban_NN
    ''' and have a matching lbl_name_ban_NN label, or this handler throws.
    ''' </summary>
    Private Sub bt_ban_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        bt_ban_01.Click, bt_ban_02.Click, bt_ban_03.Click, bt_ban_04.Click, bt_ban_05.Click, bt_ban_06.Click, _
        bt_ban_07.Click, bt_ban_08.Click, bt_ban_09.Click, bt_ban_10.Click, bt_ban_11.Click, bt_ban_12.Click, _
        bt_ban_13.Click, bt_ban_14.Click, bt_ban_15.Click, bt_ban_16.Click, bt_ban_17.Click, bt_ban_18.Click, _
        bt_ban_19.Click, bt_ban_20.Click, bt_ban_21.Click, bt_ban_22.Click, bt_ban_23.Click, bt_ban_24.Click, _
        bt_ban_25.Click, bt_ban_26.Click, bt_ban_27.Click, bt_ban_28.Click, bt_ban_29.Click, bt_ban_30.Click, _
        bt_ban_31.Click, bt_ban_32.Click, bt_ban_33.Click, bt_ban_34.Click, bt_ban_35.Click, bt_ban_36.Click, _
        bt_ban_37.Click, bt_ban_38.Click, bt_ban_39.Click, bt_ban_40.Click, bt_ban_41.Click, bt_ban_42.Click, _
        bt_ban_43.Click, bt_ban_44.Click, bt_ban_45.Click, bt_ban_46.Click, bt_ban_47.Click, bt_ban_48.Click, _
        bt_ban_49.Click, bt_ban_50.Click, bt_ban_51.Click, bt_ban_52.Click, bt_ban_53.Click, bt_ban_54.Click, _
        bt_ban_55.Click, bt_ban_56.Click, bt_ban_57.Click, bt_ban_58.Click, bt_ban_59.Click, bt_ban_60.Click
        ' bt_ban_07 is room 7, named by its label lbl_name_ban_07.
        Dim so As String = CType(sender, Button).Name.Substring(7)
        ' CInt drops the leading zero, so "07" from bt_ban_07 is stored as the text "7".
        lbl_ms_ban_chon.Text = CInt(so)
        ' The True argument searches every nested container, not only the form's direct children.
        ' When no label matches, the result is empty and (0) throws.
        lbl_banchon.Text = Me.Controls.Find("lbl_name_ban_" & so, True)(0).Text
    End Sub

    Private Sub bt_changtibd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_changtibd.Click
        ' ShowDialog blocks until the dialog closes, so this handler, and any caller such as
        ' PerformClick, waits for it.
        Changti_batdau.ShowDialog()
    End Sub

    Private Sub mm_infoversion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mm_infoversion.Click
        ' Show returns at once and leaves the version window open beside the main one.
        update_version.Show()
    End Sub

End Class
