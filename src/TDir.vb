Imports System.Data.OleDb
Public Class TDir
    Dim con As New OleDbConnection()
    Dim ds As New DataSet()

    ''' <summary>
    ''' The boxes are bound to the same table as LK, so they show the entry picked in it.
    ''' </summary>
    Private Sub TDir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RLDATA()
        Dim book As DataTable = ds.Tables("Book")
        LK.DisplayMember = "Fname"
        LK.DataSource = book
        t1.DataBindings.Add("Text", book, "Fname")
        t2.DataBindings.Add("Text", book, "Address")
        t3.DataBindings.Add("Text", book, "City")
        t4.DataBindings.Add("Text", book, "State")
        t5.DataBindings.Add("Text", book, "Zip")
        t6.DataBindings.Add("Text", book, "Phone1")
        t7.DataBindings.Add("Text", book, "Ext1")
        t8.DataBindings.Add("Text", book, "Phone2")
        t9.DataBindings.Add("Text", book, "Ext2")
        t10.DataBindings.Add("Text", book, "Memm")
        t11.DataBindings.Add("Text", book, "Directions")

    End Sub

    ''' <summary>
    ''' Fills LK again with every entry in the database; Addnew calls it when it closes.
    ''' </summary>
    Public Sub RLDATA()
        Addnew.OpenData(con)
        Dim da As New OleDbDataAdapter("SELECT * FROM Directions", con)
        ds.Clear()
        da.Fill(ds, "Book")
        con.Close()
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Using entry As New Addnew()
            entry.ShowDialog(Me)
        End Using
    End Sub
End Class
