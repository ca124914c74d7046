' Adds one record to the Directions table from eleven text boxes. Loading clears the boxes, and
' New and Save then switch each other on and off. Save locks the boxes and calls Sav, which opens
' the database through OpenData, builds a row from t1 to t11 and writes it back. Closing the form
' by any route calls TDir.RLDATA.
Imports System.Data.OleDb
Public Class Addnew
    Dim con As New OleDbConnection()
    Dim ds As New DataSet()
    Dim da As New OleDbDataAdapter()
    Dim sql As String
    Dim rownum As Short

    Private Sub Addnew_FormClosing(ByVal sender As Object, _
ByVal e As System.Windows.Forms.FormClosingEventArgs) _
Handles MyBase.FormClosing
        ' This runs on every close, including the Close call in ExitButton_Click.
        TDir.RLDATA()
        TDir.LK.Focus()

    End Sub
    Private Sub Addnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        t1.Text = ""
        t2.Text = ""
        t3.Text = ""
        t4.Text = ""
        t5.Text = ""
        t6.Text = ""
        t7.Text = ""
        t8.Text = ""
        t9.Text = ""
        t10.Text = ""
        t11.Text = ""
        ' The boxes are already blank and editable, so Save is the only action offered until a
        ' save is done.
        NewButton.Enabled = False
        t1.Focus()

    End Sub

    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        ' After either button is clicked, exactly one of New and Save is enabled.
        SaveButton.Enabled = True
        t1.Text = ""
        t2.Text = ""
        t3.Text = ""
        t4.Text = ""
        t5.Text = ""
        t6.Text = ""
        t7.Text = ""
        t8.Text = ""
        t9.Text = ""
        t10.Text = ""
        t11.Text = ""
        t1.ReadOnly = False
        t2.ReadOnly = False
        t3.ReadOnly = False
        t4.ReadOnly = False
        t5.ReadOnly = False
        t6.ReadOnly = False
        t7.ReadOnly = False
        t8.ReadOnly = False
        t9.ReadOnly = False
        t10.ReadOnly = False
        t11.ReadOnly = False
        NewButton.Enabled = False
        t1.Focus()

    End Sub
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        NewButton.Enabled = True
        t1.ReadOnly = True
        t2.ReadOnly = True
        t3.ReadOnly = True
        t4.ReadOnly = True
        t5.ReadOnly = True
        t6.ReadOnly = True
        t7.ReadOnly = True
        t8.ReadOnly = True
        t9.ReadOnly = True
        t10.ReadOnly = True
        t11.ReadOnly = True
        SaveButton.Enabled = False
        Sav()
    End Sub

    ''' <summary>
    ''' Opens con on the database that Sav writes to and TDir.RLDATA reads.
    ''' </summary>
    Friend Shared Sub OpenData(ByVal con As OleDbConnection)
        Dim conholder As String = ""
        ' The first field read from SString.ini is used as the database path, and the file is
        ' closed in Finally even if reading fails.
        FileOpen(1, Application.StartupPath & "\SString.ini", OpenMode.Input)
        Try
            Input(1, conholder)
        Finally
            FileClose(1)
        End Try
        con.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;Data Source = " & conholder
        Try
            con.Open()
        Catch ex As Exception
            ' If the path from the ini file cannot be opened, DataStorage.dta in the startup
            ' folder is tried instead, and a second failure goes up to the caller.
            con.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;Data Source = " & Application.StartupPath & "\DataStorage.dta"
            con.Open()
        End Try
    End Sub

    Private Sub Sav()
        OpenData(con)
        sql = "SELECT * FROM Directions"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Book")
        ' The connection can be closed here because Update opens and closes it itself.
        con.Close()
        Dim cb As OleDbCommandBuilder
        ' The builder derives the INSERT command from the SELECT, and Update uses it for the added
        ' row.
        cb = New OleDbCommandBuilder(da)
        Dim nr As DataRow
        nr = ds.Tables("Book").NewRow
        nr("Fname") = t1.Text
        nr("Address") = t2.Text
        nr("City") = t3.Text
        nr("State") = t4.Text
        nr("Zip") = t5.Text
        nr("Phone1") = t6.Text
        nr("Ext1") = t7.Text
        nr("Phone2") = t8.Text
        nr("Ext2") = t9.Text
        nr("Memm") = t10.Text
        nr("Directions") = t11.Text

        ds.Tables("Book").Rows.Add(nr)
        da.Update(ds, "Book")
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Close()
    End Sub
End Class
