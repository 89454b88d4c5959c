''' <summary>
''' The main window starts with its tabs, panels and Master.csv's lookups.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowShowsSevenTabsWithLookupsLoaded()
        Using h As New Harness()
            Assert.Equal(7, h.Dash.TCMain.TabPages.Count)
            Assert.True(h.Dash.masterItems.Count > 0)
            ' Every combo box that shows a device point holds its lookup list from Master.csv.
            Dim lookup As CSV_Data_Item = h.Dash.masterItems.First(Function(i) i.expect_Values <> "0")
            Dim combo As DevExpress.XtraEditors.ComboBoxEdit = Harness.FindTagged(h.Dash, lookup.point_index & "," & lookup.point_number)
            Assert.Equal(lookup.stringLookup.Split(","c), Enumerable.Range(0, combo.Properties.Items.Count).Select(Function(i) CStr(combo.Properties.Items(i))).ToArray())
            Assert.Empty(h.Messages)
        End Using
    End Sub
End Class
