''' <summary>
''' Exercises frmOpenLoanCalc against real folders under MyDocuments\LoanCalc. Calcs holds the saved
''' calculations that the dialog lists, and Once holds a file of the same name that a delete must
''' also remove. FormDriver shows the dialog, performs the clicks and answers the message boxes. The
''' tests then check the listing, OpenCalc and LoanAmorName, the files left on disk, and whether the
''' dialog closed itself.
''' </summary>
Public Class frmOpenLoanCalcTests
    Private ReadOnly loanCalc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "LoanCalc")
    Private ReadOnly calcs As String = Path.Combine(loanCalc, "Calcs")
    Private ReadOnly once As String = Path.Combine(loanCalc, "Once")

    Public Sub New()
        ' xUnit creates a new instance for each test, so this wipes the whole LoanCalc folder and
        ' resets MainMod's choice before every test; it removes whatever that folder holds in the
        ' current user's documents.
        If Directory.Exists(loanCalc) Then Directory.Delete(loanCalc, True)
        OpenCalc = False
        LoanAmorName = Nothing
    End Sub

    ''' <summary>
    ''' Writes a file of each name into both folders, as a saved calculation would leave them; these
    ''' tests never read the content.
    ''' </summary>
    Private Sub Save(ParamArray names As String())
        Directory.CreateDirectory(calcs)
        Directory.CreateDirectory(once)
        For Each name In names
            File.WriteAllText(Path.Combine(calcs, name & ".xml"), "<PFCDataSet />")
            File.WriteAllText(Path.Combine(once, name & ".xml"), "<PFCDataSet />")
        Next
    End Sub

    Private Shared Function Listed(ByVal form As frmOpenLoanCalc) As String()
        Return form.lstCalcs.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub ListsSavedCalculationsByNameSortedWithFirstSelected()
        Save("House", "Car", "Boat")
        ' A file without the .xml extension must not appear in the list.
        File.WriteAllText(Path.Combine(calcs, "notes.txt"), "")
        Dim form As New frmOpenLoanCalc
        Dim names As String() = Nothing, selected As String = Nothing
        Call New FormDriver().Show(form, Sub()
                                             names = Listed(form)
                                             selected = form.lstCalcs.SelectedItems(0).Text
                                         End Sub)
        ' The files are saved as House, Car, Boat; the list is expected sorted and to show the
        ' names without their .xml extension.
        Assert.Equal({"Boat", "Car", "House"}, names)
        Assert.Equal("Boat", selected)
    End Sub

    <Fact>
    Public Sub MissingCalcsFolderShowsTheErrorAndCloses()
        Dim driver As New FormDriver()
        ' Nothing is saved, so Calcs does not exist; the dialog is expected to show one box tagged
        ' (Open Saved Calc's) and to close by itself.
        driver.Show(New frmOpenLoanCalc)
        Assert.Contains("(Open Saved Calc's)", Assert.Single(driver.Messages))
        Assert.True(driver.ClosedItself)
    End Sub

    <Fact>
    Public Sub OpenSetsTheChosenNameAndCloses()
        Save("Boat", "Car")
        Dim form As New frmOpenLoanCalc
        Dim driver As New FormDriver()
        driver.Show(form, Sub()
                              ' The list is sorted, so index 1 is Car.
                              form.lstCalcs.Items(1).Selected = True
                              form.btnOpen.PerformClick()
                          End Sub)
        Assert.True(OpenCalc)
        Assert.Equal("Car", LoanAmorName)
        Assert.True(driver.ClosedItself)
        Assert.Empty(driver.Messages)
    End Sub

    <Fact>
    Public Sub OpenWithNothingSelectedSaysSoAndStaysOpen()
        Save("Car")
        Dim form As New frmOpenLoanCalc
        Dim driver As New FormDriver()
        driver.Show(form, Sub()
                              ' The selection is cleared first, because the dialog selects the
                              ' first item when it loads.
                              form.lstCalcs.SelectedItems.Clear()
                              form.btnOpen.PerformClick()
                          End Sub)
        Assert.StartsWith("Choose a Calculation to open", Assert.Single(driver.Messages))
        Assert.False(driver.ClosedItself)
        Assert.False(OpenCalc)
    End Sub

    <Fact>
    Public Sub DeleteRemovesBothFilesOnlyWhenAnsweredYes()
        Save("Boat", "Car")
        Dim form As New frmOpenLoanCalc
        Dim afterNo As String() = Nothing, afterYes As String() = Nothing
        ' The first confirmation is answered No and the second Yes; FormDriver answers any further
        ' box with OK.
        Dim driver As New FormDriver("No", "Yes")
        driver.Show(form, Sub()
                              ' Delete acts on the item selected at load, Boat; the No answer must
                              ' leave both of its files and the list unchanged.
                              form.btnDelete.PerformClick()
                              afterNo = Listed(form)
                              Assert.True(File.Exists(Path.Combine(calcs, "Boat.xml")))
                              Assert.True(File.Exists(Path.Combine(once, "Boat.xml")))
                              form.btnDelete.PerformClick()
                              afterYes = Listed(form)
                          End Sub)
        Assert.Equal({"Boat", "Car"}, afterNo)
        Assert.Equal({"Car"}, afterYes)
        Assert.False(File.Exists(Path.Combine(calcs, "Boat.xml")))
        Assert.False(File.Exists(Path.Combine(once, "Boat.xml")))
        Assert.True(File.Exists(Path.Combine(once, "Car.xml")))
        ' One confirmation for each of the two clicks, so no other message followed the deletion.
        Assert.Equal(2, driver.Messages.Count)
    End Sub

    <Fact>
    Public Sub CancelClearsOpenCalcAndCloses()
        Save("Car")
        ' OpenCalc is set to True beforehand, so the test proves that CANCEL clears it rather than
        ' just leaving the default.
        OpenCalc = True
        Dim form As New frmOpenLoanCalc
        Dim driver As New FormDriver()
        driver.Show(form, Sub() form.btnClose.PerformClick())
        Assert.False(OpenCalc)
        Assert.True(driver.ClosedItself)
    End Sub
End Class
