' Saves and loads the form's point configuration as CSV, using the shared masterItems list as the
' store between controls and file. Saving first copies each point's live value from the form
' controls into its item's current_Values, then writes one row per item. Loading fills masterItems
' from the chosen file and then pushes those values back onto the controls. The two helpers pull
' one small number out of a display string, but only when the given point matches an entry in
' masterItems.
Imports MJEX2.DNPEnum
Imports System.IO
Imports DevExpress.Utils.Serializing
Imports System.Text
Imports DevExpress.Data
Imports DevExpress.XtraEditors

Partial Public Class FrmDash
    Inherits XtraForm

    ''' <summary>
    ''' The loop over masterItems only decides whether displayValue is read at all; the value
    ''' returned always comes from the displayValue argument. The one-character string is converted
    ''' to UInt16, so "1203" at location 2 gives "0", which becomes 0. Location 4 on that string
    ''' gives 0 because the length is not greater than 4.
    ''' </summary>
    Private Function GetByteFromStringByCharLocation(ByVal index As String, ByVal number As String, ByVal menu_type As String, ByVal displayValue As String, ByVal location As Integer) As UInt16


        For Each mast As CSV_Data_Item In masterItems
            If mast.point_index = index And mast.point_number = number And mast.menu_type = menu_type Then
                If displayValue.Length > location Then
                    Return displayValue.Substring(location, 1)
                Else
                    Return 0
                End If
            End If

        Next

        Return 0
    End Function

    ''' <summary>
    ''' Returns piece number location of displayValue split on splitter, with the same matching
    ''' rule. Returns 0 when nothing matches or splitter is absent; an empty piece (a point not read
    ''' yet) counts as 0. A location past the last piece throws.
    ''' </summary>
    Private Function GetByteByLocation(ByVal index As String, ByVal number As String, ByVal menu_type As String, ByVal displayValue As String, ByVal location As Integer, ByVal splitter As String) As UInt16


        For Each mast As CSV_Data_Item In masterItems
            If mast.point_index = index And mast.point_number = number And mast.menu_type = menu_type Then
                If displayValue.Contains(splitter) Then
                    ' For example, "12,5,7" split on "," at location 1 gives "5", which Val turns
                    ' into 5.
                    Return Val(displayValue.Split(splitter)(location))
                Else
                    Return 0
                End If
            End If

        Next

        Return 0
    End Function

    Private Sub TSMISaveConfig_Click(sender As Object, e As EventArgs) Handles TSMISaveConfig.Click
        Dim fi As New SaveFileDialog

        fi.Filter = "Excel file (*.csv)|*.csv"
        fi.Title = "save csv"

        If (fi.ShowDialog = DialogResult.OK) Then

            If Not fi.FileName = "" Then

                Dim stringbuild As New StringBuilder
                stringbuild.AppendLine("menu type,Point index,number,expected values,current values,scale factor,stringlookup")
                For Each item As CSV_Data_Item In masterItems
                    Dim points As New List(Of DNP_Data_Struct)
                    ' The key has the form "{menu_type,point_index,point_number}". Only the first
                    ' returned point's data is used. If no control matches, current_Values keeps
                    ' whatever it held before.
                    loadValuesfromControls(Me, points, "{" & item.menu_type & "," & item.point_index & "," & item.point_number & "}", True)

                    If points.Count > 0 Then
                        Dim data As UInt16 = points(0).data
                        item.current_Values = data
                    End If

                Next
                ' This runs as a second pass, so every item has been refreshed before any row is
                ' written. Rows come out in masterItems order, with fields joined by bare commas.
                For Each mastItem As CSV_Data_Item In masterItems


                    stringbuild.AppendLine(mastItem.menu_type & "," & mastItem.point_index & "," & mastItem.point_number & "," & mastItem.expect_Values & "," & mastItem.current_Values & "," & mastItem.scale_Factor & "," & mastItem.stringLookup)

                Next

                ' Passing False overwrites an existing file instead of appending to it.
                My.Computer.FileSystem.WriteAllText(fi.FileName, stringbuild.ToString, False)
            End If

        End If


    End Sub
    Private Sub SelectConfigFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectConfigFileToolStripMenuItem.Click
        Try
            Dim foundFile As OpenFileDialog = New OpenFileDialog

            foundFile.AddExtension = True
            foundFile.Title = "Open Config file"
            foundFile.AutoUpgradeEnabled = True
            foundFile.Multiselect = False
            foundFile.RestoreDirectory = True
            foundFile.InitialDirectory = "c:\"
            foundFile.ShowHelp = False
            foundFile.Filter = "Excel files |*.csv"

            If (foundFile.ShowDialog() = DialogResult.OK) Then

                Dim fi As String = foundFile.FileName

                ' The order matters here, because the controls are filled from masterItems, which
                ' the previous call has just loaded from the file.
                loadDataFromCSV(foundFile.FileName)
                loadControlsFromMasterCSVData(Me, True, New List(Of String))

            End If
        Catch ex As Exception
            ' Any failure while reading or applying the file is shown with its full exception text
            ' instead of escaping the click handler.
            XtraMessageBox.Show("Error opening config file: " & ex.ToString, "MJEX")
        End Try
    End Sub

    ''' <summary>
    ''' These are callback signatures for download progress, log lines, raw read bytes, status text
    ''' and a write result code.
    ''' </summary>
    Public Delegate Sub updateDownloadStatus(ByVal type As String, ByVal count As Integer)
    Public Delegate Sub updateLogFile(ByVal message As String)
    Public Delegate Sub updateRead(ByVal msg As Byte())
    Public Delegate Sub updateStatus(ByVal msg As String)
    Public Delegate Sub writeComplete(ByVal result As Integer)
End Class
