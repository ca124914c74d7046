Imports System.IO
Imports System.Windows.Forms
Imports Directions_Notepad
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>
''' Drives the program's forms as a user does. Beside the program (here the test's output folder) SString.ini names a
''' fresh database for each test; DataStorage.dta there is the fallback.
''' </summary>
Public Class DirectionsNotepadTests
    Implements IDisposable

    ReadOnly ini As String = Path.Combine(Application.StartupPath, "SString.ini")
    ReadOnly fallback As String = Path.Combine(Application.StartupPath, "DataStorage.dta")
    ''' <summary>
    ''' The file's text is read once, when the fixture is built, so Dispose can put back exactly
    ''' what SString.ini held before the test.
    ''' </summary>
    ReadOnly given As String = File.ReadAllText(ini)
    ''' <summary>
    ''' GetTempFileName creates an empty file; the copy below overwrites it, since its overwrite
    ''' flag is True.
    ''' </summary>
    ReadOnly db As String = Path.GetTempFileName()

    Public Sub New()
        ' Copying the fallback gives the temp file the Directions table. Deleting its rows leaves
        ' each test with none, which Rows(0) lookups rely on.
        File.Copy(fallback, db, True)
        Query(db, "DELETE FROM Directions")
        ' The path is written wrapped in double quotes.
        File.WriteAllText(ini, """" & db & """")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.WriteAllText(ini, given)
        File.Delete(db)
    End Sub

    ''' <summary>
    ''' Reads through its own SQLite connection, not the program's classes, so asserts see what
    ''' actually reached the file.
    ''' </summary>
    Private Shared Function Query(ByVal file As String, ByVal sql As String) As DataTable
        Dim table As New DataTable()
        Using con As New SqliteConnection("Data Source=" & file)
            con.Open()
            table.Load(New SqliteCommand(sql, con).ExecuteReader())
        End Using
        Return table
    End Function

    ' Add New Entry as the main window opens it: name and directions filled in, Save, Exit.
    Private Shared Sub AddEntry(ByVal name As String, ByVal directions As String)
        Using entry As New Addnew()
            ' Show makes the buttons visible, because PerformClick raises Click only on a button
            ' that can be selected.
            entry.Show()
            entry.t1.Text = name
            entry.t11.Text = directions
            entry.SaveButton.PerformClick()
            entry.ExitButton.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAllFieldsAndLocksThemThenNewClearsThemForASecondEntry()
        ' The column order matches the boxes t1 to t11, so index i pairs each box with its column
        ' and value.
        Dim columns() As String = {"Fname", "Address", "City", "State", "Zip", "Phone1", "Ext1", "Phone2", "Ext2", "Memm", "Directions"}
        ' The last value holds vbCrLf, to check that a line break survives the save.
        Dim values() As String = {"Acme Tools", "12 Main St", "Springfield", "IL", "62701", "(217) 555-0100", "12",
            "(217) 555-0199", "3", "Ask for Bob", "North on I-55 to exit 98," & vbCrLf & "then left on Main St."}
        Using entry As New Addnew()
            entry.Show()
            Dim boxes() As TextBoxBase = {entry.t1, entry.t2, entry.t3, entry.t4, entry.t5, entry.t6, entry.t7, entry.t8, entry.t9, entry.t10, entry.t11}
            For i = 0 To 10
                boxes(i).Text = values(i)
            Next
            entry.SaveButton.PerformClick()

            Dim saved As DataRow = Query(db, "SELECT * FROM Directions").Rows(0)
            For i = 0 To 10
                Assert.Equal(values(i), saved(columns(i)))
                Assert.True(boxes(i).ReadOnly)
            Next
            Assert.False(entry.SaveButton.Enabled)
            Assert.True(entry.NewButton.Enabled)

            ' The second save must add a row, not overwrite the first one, so the count at the end
            ' is 2.
            entry.NewButton.PerformClick()
            For Each box In boxes
                Assert.False(box.ReadOnly)
            Next
            Assert.Equal("", entry.t1.Text)
            Assert.Equal("", entry.t11.Text)
            entry.t1.Text = "Baker Supply"
            entry.SaveButton.PerformClick()
        End Using
        Assert.Equal(2, Query(db, "SELECT * FROM Directions").Rows.Count)
    End Sub

    <Fact>
    Public Sub MainListShowsSavedEntriesThePickedOnesDirectionsAndNewEntriesAfterAddNewCloses()
        AddEntry("Acme Tools", "North on I-55.")
        AddEntry("Baker Supply", "South on US-35," & vbCrLf & "second light right.")
        Dim main As TDir = Global.Directions_Notepad.My.MyProject.Forms.TDir
        main.Show()
        Assert.Equal(2, main.LK.Items.Count)
        ' Moving the selection moves the shared table position, and the bound boxes follow it.
        main.LK.SelectedIndex = 1
        Assert.Equal("Baker Supply", main.t1.Text)
        Assert.Equal("South on US-35," & vbCrLf & "second light right.", main.t11.Text)

        ' The count rises to 3 without the test reloading the main form; only closing Add New
        ' triggers it.
        AddEntry("Carver Freight", "")
        Assert.Equal(3, main.LK.Items.Count)
        ' GetItemText uses DisplayMember, so this returns the Fname of the third row.
        Assert.Equal("Carver Freight", main.LK.GetItemText(main.LK.Items(2)))
        main.Close()
    End Sub

    <Fact>
    Public Sub EntryGoesToDataStorageBesideTheProgramWhenSStringNamesNoDatabase()
        ' Appending ".missing" names a file that does not exist.
        File.WriteAllText(ini, """" & db & ".missing""")
        ' The fallback is never emptied, so the counts are taken relative to what it already
        ' holds.
        Dim before = Query(fallback, "SELECT * FROM Directions").Rows.Count
        AddEntry("Delta Depot", "Exit 12.")
        Dim rows = Query(fallback, "SELECT * FROM Directions").Rows
        Assert.Equal(before + 1, rows.Count)
        Assert.Equal("Delta Depot", rows(before)("Fname"))
        ' The program must not create the missing file.
        Assert.False(File.Exists(db & ".missing"))
    End Sub

    <Fact>
    Public Sub SaveFailsOnAnEmptySStringAndWorksOnceItNamesTheDatabaseAgain()
        File.WriteAllText(ini, "")
        ' The test expects an empty SString.ini to throw EndOfStreamException when an entry is
        ' added.
        Assert.Throws(Of EndOfStreamException)(Sub() AddEntry("Echo Lane", ""))
        File.WriteAllText(ini, """" & db & """")
        AddEntry("Foxtrot Co", "")
        Assert.Equal("Foxtrot Co", Query(db, "SELECT * FROM Directions").Rows(0)("Fname"))
    End Sub
End Class
