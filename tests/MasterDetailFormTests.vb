Namespace MasterDetail

' Each job of the form, driven through its own controls under Xvfb. Lines are read through the grid's
' BindingSource, leaving out the pending line with no IdTestata that Mono's grid adds there (README).
Public Class MasterDetailFormTests
    Implements IDisposable

    Private ReadOnly Window As New MasterDetailForm()
    ''' <summary>
    ''' A Windows Forms timer ticks through the message loop, so every 50 ms it also runs inside a
    ''' modal box's own loop while a test is blocked waiting on it.
    ''' </summary>
    Private ReadOnly BoxCloser As New Timer() With {.Interval = 50}
    ''' <summary>
    ''' Test code compares this count before and after an action to prove that the action raised a
    ''' box.
    ''' </summary>
    Private BoxesClosed As Integer
    ''' <summary>
    ''' Navigator, Lines and Data stay Nothing until OpenForm runs, so each test calls it first.
    ''' </summary>
    Private Navigator As BindingNavigator
    Private Lines As BindingSource
    Private Data As DataSet

    ' Shows the form; the timer ticks inside any modal loop and closes the "b" boxes.
    Private Sub OpenForm()
        ' ToList takes a snapshot because closing a form changes Application.OpenForms while it is
        ' being walked.
        AddHandler BoxCloser.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' In a single-line If both statements after Then belong to it, so only closed
                    ' boxes are counted.
                    If Box IsNot Window Then Box.Close() : BoxesClosed += 1
                Next
            End Sub
        BoxCloser.Start()
        Window.Show()
        ' Pumps the messages queued by Show before the controls are read.
        Application.DoEvents()
        Navigator = CType(Window.Controls("BindingNavigator1"), BindingNavigator)
        Lines = CType(CType(Window.Controls("DataGridView1"), DataGridView).DataSource, BindingSource)
        ' Taken from the navigator's source, so the tests and the form work on the same DataSet.
        Data = CType(Navigator.BindingSource.DataSource, DataSet)
    End Sub

    <Fact>
    Public Sub StartShowsHeaderOneAndItsTenLines()
        OpenForm()
        Assert.Equal(10, Navigator.BindingSource.Count)
        Assert.Equal("1", Window.Controls("IdTextBox").Text)
        Assert.Equal("Master 1", Window.Controls("TextBox2").Text)
        ' Assert.Equal compares the two sequences in order, from "1: Detail 1-1" through "1:
        ' Detail 1-10", so the grid's row order matters.
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "1: Detail 1-" & i),
                     Lines.Cast(Of DataRowView)().Where(Function(line) Not IsDBNull(line("IdTestata"))) _
                         .Select(Function(line) CStr(line("IdTestata")) & ": " & CStr(line("Descrizione"))))
    End Sub

    <Fact>
    Public Sub NavigatorBrowsesHeadersAndTheGridFollows()
        OpenForm()
        ' Two steps from header 1 land on header 3.
        Navigator.MoveNextItem.PerformClick()
        Navigator.MoveNextItem.PerformClick()
        Assert.Equal("3", Window.Controls("IdTextBox").Text)
        Assert.Equal("Master 3", Window.Controls("TextBox2").Text)
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "3: Detail 3-" & i),
                     Lines.Cast(Of DataRowView)().Where(Function(line) Not IsDBNull(line("IdTestata"))) _
                         .Select(Function(line) CStr(line("IdTestata")) & ": " & CStr(line("Descrizione"))))
        Navigator.MoveLastItem.PerformClick()
        Assert.Equal("10", Window.Controls("IdTextBox").Text)
        Navigator.MoveFirstItem.PerformClick()
        Assert.Equal("1", Window.Controls("IdTextBox").Text)
    End Sub

    <Fact>
    Public Sub EditedDescriptionIsKeptInItsHeader()
        OpenForm()
        Dim Description = Window.Controls("TextBox2")
        Description.Text = "Edited"
        ' WriteValue pushes the text into the bound row. Moving on shows the edit stayed in Master
        ' row 1, and Rows.Find needs Master's primary key.
        Description.DataBindings("Text").WriteValue()
        Navigator.MoveNextItem.PerformClick()
        Assert.Equal("Edited", Data.Tables("Master").Rows.Find(1)("Descrizione"))
    End Sub

    <Fact>
    Public Sub AddNewGivesHeaderElevenWithNoLines()
        OpenForm()
        ' The new header comes last, so MoveLast shows it: the count goes from 10 to 11 and the Id
        ' is 11.
        Navigator.AddNewItem.PerformClick()
        Navigator.MoveLastItem.PerformClick()
        Assert.Equal(11, Navigator.BindingSource.Count)
        Assert.Equal("11", Window.Controls("IdTextBox").Text)
        ' Only the pending row with no IdTestata may remain. Assert.All also passes on an empty
        ' list.
        Assert.All(Lines.Cast(Of DataRowView)(), Sub(line) Assert.True(IsDBNull(line("IdTestata"))))
    End Sub

    <Fact>
    Public Sub NewLineStandsUnderItsHeaderAndAnUnknownHeaderIsRefused()
        OpenForm()
        Dim BoxesBefore = BoxesClosed
        ' Adding a line is expected to raise a box, which the timer closes.
        Dim Added = CType(Lines.AddNew(), DataRowView)
        Assert.True(BoxesClosed > BoxesBefore)
        Added("IdTestata") = 1
        Added("Riga") = 11
        Added("Descrizione") = "Detail 1-11"
        Added.EndEdit()
        Dim Detail = Data.Tables("Detail")
        Assert.Single(Detail.Select("IdTestata = 1 AND Descrizione = 'Detail 1-11'"))
        Assert.Contains(Lines.Cast(Of DataRowView)(), Function(line) line.Row Is Added.Row)

        Dim Count = Detail.Rows.Count
        Dim Orphan = Detail.NewRow()
        Orphan("IdTestata") = 99
        ' A line pointing at header 99 is refused by the constraint, and the table's row count
        ' stays unchanged.
        Assert.Throws(Of InvalidConstraintException)(Sub() Detail.Rows.Add(Orphan))
        Assert.Equal(Count, Detail.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeletingAHeaderCascadesToItsLines()
        OpenForm()
        ' Deleting from a copy leaves the form's data untouched. 100 lines minus header 3's 10
        ' lines leaves 90.
        Dim Copy = Data.Copy()
        Copy.Tables("Master").Rows.Find(3).Delete()
        Assert.Empty(Copy.Tables("Detail").Select("IdTestata = 3"))
        Assert.Equal(90, Copy.Tables("Detail").Select().Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped before the form is disposed.
        BoxCloser.Dispose()
        Window.Dispose()
    End Sub
End Class

End Namespace
