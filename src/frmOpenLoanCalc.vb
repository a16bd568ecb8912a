' Lists the saved loan calculations found as .xml files in Documents\LoanCalc\Calcs and lets the
' user open or delete one. Open stores the chosen name in LoanAmorName, sets OpenCalc to True and
' closes the form. Close clears OpenCalc instead. Delete removes the matching file from both the
' Calcs and Once folders, then rebuilds the list.
Imports System.Xml
Imports System.IO
Public Class frmOpenLoanCalc
    Dim xmlFile As XmlReader
    ''' <summary>
    ''' Set to the My Documents path before each use, so no handler depends on another having run
    ''' first.
    ''' </summary>
    Dim OpenDirectory As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' False here tells whatever reads OpenCalc after the form closes that no calculation was
        ' chosen.
        OpenCalc = False
        Me.Close()
    End Sub

    Private Sub frmOpenLoanCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If filling fails, for example because the Calcs folder does not exist and GetFiles
            ' throws, the message is shown and the form closes.
            Fill_Template_List()
        Catch ex As Exception
            MsgBox("An Error has occured while filling a table, below is the error message, please consult support." _
              & ControlChars.Lf & ControlChars.Lf _
                 & "______________________________________________" _
              & ControlChars.Lf & "ERROR MESSAGE" & ControlChars.Lf & "(Open Saved Calc's)" & ControlChars.NewLine _
                 & ex.Message, MsgBoxStyle.OkOnly, "Loan Calc Error")
            Me.Close()
        End Try
    End Sub
    Private Sub Fill_Template_List()
        Dim FileResults As FileInfo()
        Dim info As DirectoryInfo
        Dim file As FileInfo

        OpenDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        info = New DirectoryInfo(OpenDirectory & "\LoanCalc\Calcs\")
        FileResults = info.GetFiles("*.xml")

        ' Clear removes columns as well as items, so adding the column again on each refill after
        ' a delete does not duplicate the header.
        lstCalcs.Clear()
        lstCalcs.Columns.Add("LIST OF CALCS", 185, HorizontalAlignment.Left)

        For Each file In FileResults
            ' On Windows GetFiles("*.xml") also returns longer extensions that begin with "xml",
            ' e.g. "Car.xmlx", so only names ending in ".xml" are listed. Their last 4 characters
            ' are cut off, e.g. "Car.xml" shows as "Car". Open and Delete later add ".xml" back to
            ' this text to rebuild the path.
            If file.Extension.Equals(".xml", StringComparison.OrdinalIgnoreCase) Then
                lstCalcs.Items.Add(file.Name.Substring(0, file.Name.Length - 4), 0)
            End If
        Next

        ' Selecting the first entry lets Open or Delete act without a click; an empty folder
        ' leaves nothing selected.
        If lstCalcs.Items.Count > 0 Then
            lstCalcs.Items(0).Selected = True
        End If

    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        OpenDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' With an empty list the button does nothing and the form stays open.
        If lstCalcs.Items.Count > 0 Then
            If lstCalcs.SelectedItems.Count = 0 OrElse IsNothing(lstCalcs.SelectedItems(0).Text) Then
                MsgBox("Choose a Calculation to open from the list by highlighting it.", MsgBoxStyle.OkOnly, "Loan Calc Error")
                Exit Sub
            End If

            ' The stored text is the file name without ".xml", so whatever opens it must add the
            ' extension back.
            LoanAmorName = lstCalcs.SelectedItems(0).Text
            OpenCalc = True
            Me.Close()
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstCalcs.Items.Count > 0 Then

            If lstCalcs.SelectedItems.Count = 0 OrElse IsNothing(lstCalcs.SelectedItems(0).Text) Then
                MsgBox("Choose a Calculation to Delete from the list by highlighting it.", MsgBoxStyle.OkOnly, "Loan Calc Error")
                Exit Sub
            End If

            ' The same selected text is reused below for both paths, and nothing is deleted unless
            ' the answer is Yes.
            Dim ddel As MsgBoxResult = MsgBox("Do you want to delete the selected Saved Calculation " & lstCalcs.SelectedItems(0).Text & "?", MsgBoxStyle.YesNo, "Loan Calc Error")
            OpenDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Try
                If ddel = MsgBoxResult.Yes Then
                    ' Each folder is checked separately, so a name missing from one folder is
                    ' skipped while the other file is still deleted.
                    If IO.File.Exists(OpenDirectory & "\LoanCalc\Calcs\" & lstCalcs.SelectedItems(0).Text & ".xml") Then
                        File.Delete(OpenDirectory & "\LoanCalc\Calcs\" & lstCalcs.SelectedItems(0).Text & ".xml")

                    End If

                    If IO.File.Exists(OpenDirectory & "\LoanCalc\Once\" & lstCalcs.SelectedItems(0).Text & ".xml") Then
                        File.Delete(OpenDirectory & "\LoanCalc\Once\" & lstCalcs.SelectedItems(0).Text & ".xml")
                    End If

                    ' Refilling drops the deleted name and selects the first remaining entry.
                    Fill_Template_List()

                End If

            Catch ex As Exception

                MsgBox("An Error has occured while Deleting a record, below is the error message, please consult support." _
            & ControlChars.Lf & ControlChars.Lf _
               & "______________________________________________" _
            & ControlChars.Lf & "ERROR MESSAGE" & ControlChars.Lf & "(Delete Saved Calc's)" & ControlChars.NewLine _
               & ex.Message, MsgBoxStyle.OkOnly, "Loan Calc Error")

            End Try

        End If

    End Sub

End Class
