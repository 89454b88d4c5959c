''' <summary>
''' Write and Read of each settings group, Read all / Write all, and the read-only
''' groups, against the device stand-in.
''' </summary>
Public Class GroupTests

    ''' <summary>
    ''' The first plain text field (scale 1) and the first lookup field of the menu on the panel.
    ''' </summary>
    Private Shared Function Fields(h As Harness, panel As Control, menu As String) As List(Of Control)
        ' Walks the menu's items in masterItems order and matches each to the control on the panel
        ' tagged "index,number". Items with no control there are skipped.
        Dim found As New List(Of Control)
        For Each item As CSV_Data_Item In h.Dash.masterItems.Where(Function(i) i.menu_type = menu)
            Dim c As Control = Harness.FindTagged(panel, item.point_index & "," & item.point_number)
            If c Is Nothing Then Continue For
            ' Exact type comparison is needed because DevExpress ComboBoxEdit derives from
            ' TextEdit, so TypeOf would also accept lookup fields. Only the first plain field with
            ' expected 0 and scale 1 is taken.
            If item.expect_Values = "0" AndAlso item.scale_Factor = "1" AndAlso c.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) AndAlso
               Not found.Any(Function(f) TypeOf f Is DevExpress.XtraEditors.TextEdit) Then found.Add(c)
            ' Items whose expected values are not "0" are lookups; one is added while found holds
            ' no ComboBoxEdit yet.
            If item.expect_Values <> "0" AndAlso Not found.Any(Function(f) TypeOf f Is DevExpress.XtraEditors.ComboBoxEdit) Then found.Add(c)
        Next
        Return found
    End Function

    Private Shared Function Pick(c As Control) As String
        ' A lookup gets its second choice, so it differs from choice 0, which the group test uses
        ' as the blanked value. A text field gets "123".
        If TypeOf c Is DevExpress.XtraEditors.ComboBoxEdit Then Return CStr(CType(c, DevExpress.XtraEditors.ComboBoxEdit).Properties.Items(1))
        Return "123"
    End Function

    <Fact>
    Public Sub EachGroupWritesAndReadsBack()
        Using h As New Harness()
            h.ConnectNetwork()
            Dim d As FrmDash = h.Dash
            ' Each tuple holds the panel, its Write button and its Read button.
            Dim groups As New List(Of Tuple(Of Control, Control, Control)) From {
                Tuple.Create(Of Control, Control, Control)(d.UCConfig, d.UCConfig.CmdWrite, d.UCConfig.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UCAdvConfig, d.UCAdvConfig.CmdWrite, d.UCAdvConfig.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcReg, d.UcReg.CmdWrite, d.UcReg.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcComm, d.UcComm.CmdWrite, d.UcComm.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcLogSetup1, d.UcLogSetup1.CmdWriteLogSetup, d.UcLogSetup1.CmdReadLogSetup),
                Tuple.Create(Of Control, Control, Control)(d.UcDiagnostics1, d.UcDiagnostics1.CmdWrite, d.UcDiagnostics1.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcCountersMain, d.UcCountersMain.CmdWrite, d.UcCountersMain.CmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcPasswords1, d.UcPasswords1.cmdWrite, d.UcPasswords1.cmdRead),
                Tuple.Create(Of Control, Control, Control)(d.UcMaintenance1, d.UcMaintenance1.CmdWrite, d.UcMaintenance1.CmdRead)}
            For Each g In groups
                ' The Write button's Tag holds the menu type that filters masterItems.
                Dim menu As String = CStr(g.Item2.Tag)
                Dim chosen As List(Of Control) = Fields(h, g.Item1, menu)
                Assert.NotEmpty(chosen)
                ' As a user does: read the group, change it, write it.
                h.Click(g.Item3)
                For Each c As Control In chosen
                    c.Text = Pick(c)
                Next
                h.Click(g.Item2)
                For Each c As Control In chosen
                    ' Blanking resets combos to choice 0 and empties text fields. A read that
                    ' restores nothing therefore leaves a value that Pick's check rejects.
                    c.Text = If(TypeOf c Is DevExpress.XtraEditors.ComboBoxEdit, CStr(CType(c, DevExpress.XtraEditors.ComboBoxEdit).Properties.Items(0)), "")
                Next
                h.Click(g.Item3)
                For Each c As Control In chosen
                    ' The failure text includes every message box seen so far, to show why the
                    ' device value did not come back.
                    Assert.True(Pick(c) = c.Text, "menu " & menu & " " & CStr(c.Tag) & ": " & c.Text & String.Join(" | ", h.Messages))
                Next
            Next
            ' Advanced Config's Write also set the device clock from the PC date and time.
            Assert.Equal(Date.Now.Month & "/" & Date.Now.Day & "/" & Date.Now.Year, d.UCAdvConfig.txtPCDate.Text)
            Assert.Empty(h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SyncDateTimeWritesOnlyTheClock()
        Using h As New Harness()
            h.ConnectNetwork()
            ' Menu "2" is Advanced Config. Its first plain text field is set to 55 but never
            ' written.
            Dim field As Control = Fields(h, h.Dash.UCAdvConfig, "2").First(Function(c) TypeOf c Is DevExpress.XtraEditors.TextEdit)
            field.Text = "55"
            h.Click(h.Dash.UCAdvConfig.CmdSyncDateTime)
            h.Dash.UCAdvConfig.txtPCDate.Text = ""
            h.Click(h.Dash.UCAdvConfig.CmdRead)
            ' Sync sends only the clock, so the read brings back the device's own 0 rather than
            ' 55.
            Assert.Equal("0", field.Text)
            Assert.Equal(Date.Now.Month & "/" & Date.Now.Day & "/" & Date.Now.Year, h.Dash.UCAdvConfig.txtPCDate.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetTotalOpsSendsTwoWordsAndClearDataIsConfirmed()
        Using h As New Harness()
            h.ConnectNetwork()
            ' 70000 does not fit in one 16-bit word: 70000 = 1 × 65536 + 4464, so point 9,4 is
            ' expected to hold the high word 1.
            h.Dash.UcCountersMain.TETotalOps.Text = "70000"
            h.Click(h.Dash.UcCountersMain.CmdSetTotalOps)
            h.Dash.UcCountersMain.TETotalOps.Text = ""
            h.Click(h.Dash.UcCountersMain.CmdRead)
            Assert.Equal("70000", h.Dash.UcCountersMain.TETotalOps.Text)
            Dim hi As CSV_Data_Item = h.Dash.masterItems.First(Function(i) i.point_index = "9" AndAlso i.point_number = "4")
            Assert.Equal("1", hi.current_Values)

            ' Point 10,219 is set to 1 before Clear Data is pressed; Click then asserts that the
            ' action reaches "Finished".
            Dim clear As Control = Harness.FindTagged(h.Dash.UcMaintenance1, "10,219")
            clear.Text = "1"
            h.Click(h.Dash.UcMaintenance1.CmdClearData)
        End Using
    End Sub

    <Fact>
    Public Sub WriteAllAndReadAllGoThroughEveryGroup()
        Using h As New Harness()
            h.ConnectNetwork()
            Dim panels As Control() = {h.Dash.UCConfig, h.Dash.UcReg, h.Dash.UcComm, h.Dash.UcDiagnostics1}
            ' Each panel's CmdRead is found anywhere below it, and its Tag names the menu; the
            ' first chosen control of each panel is used.
            Dim chosen As List(Of Control) = panels.Select(Function(p) Fields(h, p, CStr(CType(p.Controls.Find("CmdRead", True)(0), Control).Tag)).First()).ToList()
            ' Read all is not waited on for "Finished"; instead the wait is for the baud combo to
            ' be filled.
            h.Click(h.Dash.CmdRead, False)
            Assert.True(Harness.WaitFor(Function() h.Dash.UcComm.CMBPortBaud.Text <> ""))
            For Each c As Control In chosen
                c.Text = Pick(c)
            Next
            h.Click(h.Dash.CmdWrite)
            For Each c As Control In chosen
                c.Text = ""
            Next
            h.Click(h.Dash.CmdRead, False)
            ' The wait passes once every chosen field shows its Pick value again after Write all
            ' and a second Read all. On failure the texts are listed.
            Assert.True(Harness.WaitFor(Function() chosen.All(Function(c) c.Text = Pick(c))), String.Join(",", chosen.Select(Function(c) c.Text)))
        End Using
    End Sub

    <Fact>
    Public Sub ReadOnlyGroupsShowDeviceValues()
        Using h As New Harness({"1,2=1205", "3,4=1187", "12,1=2", "1,59=1"})
            h.ConnectNetwork()
            ' 1205 and 1187 are expected as 120.5 and 118.7, the same tenths display as in the
            ' auto refresh test.
            h.Click(h.Dash.UcMeterMain.CmdRead)
            Assert.Equal("120.5", h.Dash.UcMeterMain.txtVld.Text)
            h.Click(h.Dash.UCFwdReverseDemand.CmdRead)
            Assert.Equal("118.7", Harness.FindTagged(h.Dash.UCFwdReverseDemand, "3,4").Text)
            h.Click(h.Dash.UcAlerts1.CmdRead)
            Dim alert As CSV_Data_Item = h.Dash.masterItems.First(Function(i) i.menu_type = "12")
            ' Only a non-empty current value is required for the first alert item, whatever it
            ' shows.
            Assert.True(alert.current_Values <> "")
            h.Click(h.Dash.UcLogs1.CMDRefresh)
            Assert.Equal("0", h.Dash.UcLogs1.txtEventsAvail.Text)
            Assert.Equal("1", h.Dash.UcLogs1.txtIntervalsAvail.Text)
            h.Click(h.Dash.UcPseudoManual1.CmdRefreshMode)
            Assert.Equal("On", h.Dash.UcPseudoManual1.CBEAutoInhib.Text)
        End Using
    End Sub
End Class
