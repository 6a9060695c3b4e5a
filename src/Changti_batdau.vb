' Lets the user move a table's recorded start time by editing its hour and minute. On load, the
' start time stored in bill1 for the table id shown on QL_ban_hang is read once. Its hour and
' minute go both into labels, which keep the original as a baseline, and into text boxes for
' editing. Saving turns the difference between boxes and labels into hour and minute offsets
' applied to the stored value in SQL, so seconds and date stay untouched. On success the start
' label on QL_ban_hang is rebuilt and the form closes.
Imports System.Data.SqlClient

Public Class Changti_batdau
    Dim sqlStr As String = ""
    Dim sqlCnn As New SqlConnection()
    Dim sqlCmd As New SqlCommand()
    Dim sqlAdap As New SqlDataAdapter()
    Dim dt As New DataTable()
    Dim sqlconec As String
    Dim batdau As Date
    Private Sub Changti_batdau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string and the table id both come from other open forms, so those must be
        ' loaded before this one.
        sqlconec = Form1.tx_sql.Text
        lbl_msbanchon.Text = QL_ban_hang.lbl_ms_ban_chon.Text
        Load_infophong()
        tx_phut.Select()
    End Sub

    Private Sub Load_infophong()
        Dim h As Integer
        Dim p As Integer
        Dim s As Integer
        Try
            sqlCnn = New SqlConnection(sqlconec)
            sqlCmd.Connection = sqlCnn
            sqlStr = "Select batdau"
            sqlStr += " from bill1 where ms=@ms"
            sqlCmd.CommandText = sqlStr
            sqlCmd.CommandType = CommandType.Text
            sqlCmd.Parameters.Clear()
            sqlCmd.Parameters.AddWithValue("@ms", lbl_msbanchon.Text)
            sqlCnn.Open()
            batdau = sqlCmd.ExecuteScalar
            h = batdau.Hour
            lbl_gio.Text = h
            tx_gio.Text = h
            p = batdau.Minute
            lbl_phut.Text = p
            tx_phut.Text = p
            s = batdau.Second
            ' Keeps the seconds and date so the save step can append them to the new hour and
            ' minute when rebuilding the caller's label.
            lbl_datetime.Text = ":" & s & " - " & Format(batdau, "dd/MM/yyyy")
        Catch ex As Exception
            ' Without the stored start there is no baseline to shift from, so nothing can be saved.
            MsgBox(ex.Message)
            Me.Close()
        Finally
            sqlCnn.Close()
            sqlAdap.Dispose()
            sqlCnn.Dispose()
        End Try
    End Sub
    Private Sub bt_dong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dong.Click
        Me.Close()
    End Sub

    Private Sub bt_luu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_luu.Click
        luudoi()
    End Sub
    Function luudoi() As Boolean
        Dim g1gio As Integer
        Dim g2gio As Integer
        Dim g1phut As Integer
        Dim g2phut As Integer
        Dim n As Integer
        Try
            ' Non-numeric input throws on conversion: the message is shown and luudoi returns False.
            g1gio = lbl_gio.Text
            g2gio = tx_gio.Text
            g1phut = lbl_phut.Text
            g2phut = tx_phut.Text
            sqlCnn = New SqlConnection(sqlconec)
            sqlCmd.Connection = sqlCnn
            sqlCnn.Open()
            ' If neither hour nor minute changed, nothing is written and the form stays open.
            If g2phut <> g1phut Or g2gio <> g1gio Then
                g2gio = g2gio - g1gio
                g2phut = g2phut - g1phut
                ' Offsets can be negative: stored 14:35 edited to 15:10 gives hh +1 and mi -25,
                ' which lands on 15:10. A minute entry of 70 simply rolls into the next hour.
                sqlStr = "Update bill1 " + "set batdau=DateAdd(mi, " & g2phut & ",DateAdd(hh, " & g2gio & ", batdau))"
                sqlStr += " where ms=@ms"
                sqlCmd.CommandText = sqlStr
                sqlCmd.CommandType = CommandType.Text
                sqlCmd.Parameters.Clear()
                sqlCmd.Parameters.AddWithValue("@ms", lbl_msbanchon.Text)
                n = sqlCmd.ExecuteNonQuery
                ' Zero rows means no bill1 row matched the id, so the form stays open.
                If n > 0 Then
                    QL_ban_hang.lbl_gio_batdau.Text = tx_gio.Text & ":" & tx_phut.Text & lbl_datetime.Text
                    Me.Close()
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            sqlCnn.Close()
            sqlCnn.Dispose()
            sqlCmd.Dispose()
        End Try
    End Function

End Class
