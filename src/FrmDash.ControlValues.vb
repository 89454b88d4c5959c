' Moves values both ways between the form's tagged controls and the shared masterItems list of CSV
' data items. Each control's Tag names one or more points as comma-separated index,number pairs,
' sometimes after a format keyword. The count of Tag parts picks how the value is shown and how it
' is packed back. loadControlsFromMasterCSVData reads current_Values into the controls, and
' loadValuesfromControls turns control text into DNP_Data_Struct entries for one menu type. Both
' walk the control tree recursively, so a container's children are handled after the container
' itself.
Imports DevExpress.XtraEditors

Partial Public Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills controls from masterItems, descending into every child container. An empty
    ''' menusToUpdate means every menu type is applied. With additems True, lookup controls get
    ''' their drop-down item list rebuilt. Any exception shows a message box and ends the loop for
    ''' this container only. A child container has its own Try in the recursive call, so its failure
    ''' does not stop its parent's siblings.
    ''' </summary>
    Private Sub loadControlsFromMasterCSVData(ctrlParent As Control, additems As Boolean, menusToUpdate As List(Of String))
        Try
            For Each c As Control In ctrlParent.Controls
                If c.Tag IsNot Nothing Then
                    Dim sTag As String = c.Tag
                    If sTag.Length > 0 Then
                        ' The number of comma parts selects the layout: 2 is a single point, 3 and
                        ' 5 are keyword formats, 7 is a date or time triple, 8 is four dot-joined
                        ' points, 10 is five 16-bit words shown as text, and 12 is six
                        ' colon-joined points.
                        Dim split As String() = sTag.Split(",")
                        If split.Length = 2 Then
                            For Each itm As CSV_Data_Item In masterItems
                                ' The whole master list is scanned with no early exit, so if
                                ' several items share the same point, the last matching one
                                ' decides the control's text.
                                If menusToUpdate.Contains(itm.menu_type) Or menusToUpdate.Count = 0 Then
                                    If itm.point_index = split(0) And itm.point_number = split(1) Then
                                        ' An expect_Values other than "0" marks an item whose
                                        ' value is an index into the stringLookup list. Any other
                                        ' item holds a plain number that is scaled below.
                                        If itm.expect_Values <> "0" Then
                                            If itm.stringLookup.Contains(",") Then
                                                ' A trailing comma is removed from the item itself,
                                                ' so "Off,On," becomes "Off,On". Without this, Split
                                                ' would add an empty last entry. The change persists
                                                ' for later calls such as loadValuesfromControls.
                                                If itm.stringLookup.LastIndexOf(",") = itm.stringLookup.Length - 1 Then
                                                    itm.stringLookup = itm.stringLookup.Substring(0, itm.stringLookup.Length - 1)
                                                End If
                                            End If
                                            Dim stringlookupArr As New List(Of String)
                                            If itm.stringLookup.Length > 0 Then
                                                stringlookupArr = itm.stringLookup.Split(",").ToList
                                            End If
                                            ' The old items are cleared only when there are new
                                            ' entries to add, so an empty lookup string leaves the
                                            ' existing list in place.
                                            If (additems = True And stringlookupArr IsNot Nothing) Then
                                                If stringlookupArr.Count > 0 Then
                                                    ' The call is late-bound through CObj because only
                                                    ' editors that expose Properties.Items, such as
                                                    ' combo boxes, carry lookup tags. Any other control
                                                    ' type throws here and is caught by the outer
                                                    ' handler.
                                                    CObj(c).Properties.Items.clear()
                                                End If
                                                For Each s As String In stringlookupArr
                                                    Try
                                                        CObj(c).Properties.Items.Add(s)
                                                    Catch ex As Exception
                                                        MsgBox(itm.point_index + "," + itm.point_number + vbCrLf + ex.ToString)
                                                    End Try
                                                Next
                                            End If
                                            If itm.current_Values <> "" Then
                                                If IsNumeric(itm.current_Values) Then
                                                    If Not stringlookupArr Is Nothing Then
                                                        ' The value picks a lookup entry by position. With
                                                        ' entries "Off,On" and value "1", the text becomes
                                                        ' "On". A value at or past the entry count leaves
                                                        ' the text unchanged.
                                                        If stringlookupArr.Count > CDbl(itm.current_Values) Then
                                                            c.Text = stringlookupArr(CInt(itm.current_Values))
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Else
                                            If itm.current_Values <> "" Then
                                                ' A scale factor of 55555 marks a seconds count
                                                ' shown as mm:ss. For example, 125 gives
                                                ' Floor(125/60) = 2, padded to "02", and 125 Mod 60
                                                ' = 5, padded to "05", so the text is "02:05".
                                                If CDbl(itm.scale_Factor) = 55555 Then
                                                    Dim time As String = itm.current_Values
                                                    Dim mins As String = CStr(CInt(Math.Floor(CDbl(time) / 60)))
                                                    If mins.Length = 1 Then
                                                        mins = "0" + mins
                                                    End If
                                                    Dim sec As String = CStr(CDbl(time) Mod 60)
                                                    If sec.Length = 1 Then
                                                        sec = "0" + sec
                                                    End If
                                                    time = mins + ":" + sec
                                                    ' EditValue is set instead of Text, through late
                                                    ' binding, so a masked time editor gets the mm:ss
                                                    ' value directly.
                                                    CObj(c).editvalue = time
                                                ElseIf CDbl(itm.scale_Factor) = 4444 Then
                                                    If CDbl(itm.current_Values) > 0 Then
                                                        c.Text = TAPUnsignedToSigned(CInt(itm.current_Values))
                                                    Else
                                                        c.Text = CInt(itm.current_Values)
                                                    End If
                                                Else
                                                    ' Other items are divided by their scale factor. For
                                                    ' example, 250 with factor 10 shows "25". A
                                                    ' non-numeric factor shows the raw integer instead.
                                                    If IsNumeric(itm.current_Values) And IsNumeric(itm.scale_Factor) Then
                                                        c.Text = CInt(itm.current_Values) / CInt(itm.scale_Factor)
                                                    Else
                                                        c.Text = CInt(itm.current_Values)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        ElseIf (split.Length = 3) Then
                            Select Case split(0)
                                Case "TimeFormat"
                                    ' Val turns the empty string from updateItem into 0, so a
                                    ' point that has not been read yet shows as hour 0.
                                    Dim hr As Integer = Val(updateItem(split(1), split(2), additems, c))
                                    ' The minute is read from the point one number below the hour
                                    ' point. "TimeFormat,10,5" reads hour 10,5 and minute 10,4.
                                    ' A point not read yet counts as 0.
                                    Dim minu As Integer = Val(updateItem(split(1), CStr(CDbl(split(2)) - 1), additems, c))
                                    c.text = getTime(minu, hr)
                                Case "DateFormat"
                                    ' The stored value goes to getDate as an index, and the result
                                    ' becomes the control's text.
                                    Dim ctrlIndex As Integer = Val(updateItem(split(1), split(2), additems, c))
                                    c.text = getDate(ctrlIndex)
                            End Select
                        ElseIf (split.Length = 5) Then
                            Select Case split(0)
                                Case "OP"
                                    ' The two point pairs are read as integers and combined by
                                    ' getOPS. loadValuesfromControls later splits this into a high
                                    ' word and a low word.
                                    Dim op As Integer = Val(updateItem(split(1), split(2), additems, c))
                                    Dim se As Integer = Val(updateItem(split(3), split(4), additems, c))
                                    c.Text = getOPS(op, se)
                            End Select
                        ElseIf (split.Length = 7) Then
                            Select Case split(0)
                                Case "DATE"
                                    ' In the "DATE" case, the three point values are joined with
                                    ' slashes. Any other keyword joins them with colons, so a
                                    ' missing point leaves an empty field, for example "12::30".
                                    c.Text = updateItem(split(1), split(2), additems, c) + "/" + updateItem(split(3), split(4), additems, c) + "/" + updateItem(split(5), split(6), additems, c)
                                Case Else
                                    c.Text = updateItem(split(1), split(2), additems, c) + ":" + updateItem(split(3), split(4), additems, c) + ":" + updateItem(split(5), split(6), additems, c)
                            End Select
                        ElseIf (split.Length = 8) Then
                            ' Four point values are joined with dots in Tag order, producing text
                            ' of the form a.b.c.d.
                            c.Text = updateItem(split(0), split(1), additems, c) + "." + updateItem(split(2), split(3), additems, c) + "." + updateItem(split(4), split(5), additems, c) + "." + updateItem(split(6), split(7), additems, c)
                        ElseIf (split.Length = 10) Then
                            ' Five 16-bit point values are turned back into ten characters, high
                            ' byte first. An unread point counts as 0 and becomes two Chr(0)
                            ' characters.
                            Dim bytes As New List(Of UShort)
                            Dim SSID As New List(Of Char)
                            For i = 0 To 9 Step 2
                                Dim ctrlVal As String = updateItem(split(i), split(i + 1), additems, c)
                                If ctrlVal = "" Then ctrlVal = "0"
                                bytes.Add(Convert.ToUInt16(ctrlVal))
                            Next
                            For Each b As UShort In bytes
                                ' The high byte is the upper 8 bits, and the low byte is what
                                ' remains after subtracting it. For example, 16706 gives 65 and
                                ' 66, which become "AB".
                                Dim byte1 As UShort = CUShort(b >> 8)
                                Dim byte2 As UShort = CUShort(b - (byte1 << 8))
                                SSID.Add(Chr(byte1))
                                SSID.Add(Chr(byte2))
                            Next
                            c.Text = New String(SSID.ToArray)
                        ElseIf (split.Length = 12) Then
                            ' Six point values are joined with colons in Tag order.
                            c.text = updateItem(split(0), split(1), additems, c) + ":" + updateItem(split(2), split(3), additems, c) + ":" + updateItem(split(4), split(5), additems, c) + ":" + updateItem(split(6), split(7), additems, c) + ":" + updateItem(split(8), split(9), additems, c) + ":" + updateItem(split(10), split(11), additems, c)
                        End If
                    End If
                End If
                ' Recursion passes the same flags and menu filter down, so nested panels are
                ' filled in the same way.
                If c.HasChildren Then
                    loadControlsFromMasterCSVData(c, additems, menusToUpdate)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the current value of the first item matching the index and number that has a
    ''' non-empty value, skipping any empty duplicates. It returns "" when nothing matches, and
    ''' callers turn that into 0 or an empty field.
    ''' </summary>
    Private Function updateItem(Index As String, number As String, addItems As Boolean, ByRef c As Control) As String
        For Each itm As CSV_Data_Item In masterItems
            If itm.point_index = Index And itm.point_number = number Then
                If itm.current_Values <> "" Then
                    Return itm.current_Values
                End If
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Builds the values list for one menu type from the text of the tagged controls, recursing
    ''' into children. curr_menu_Type can be "{menu,index,number}", which limits the output to that
    ''' single point. With includeAll True, empty controls are sent as 0. Otherwise they are
    ''' skipped. Errors show a message box and stop processing the current container.
    ''' </summary>
    Public Sub loadValuesfromControls(ctrlParent As Control, ByRef values As List(Of DNP_Data_Struct), curr_menu_Type As String, includeAll As Boolean)
        Try
            Dim specialLoc As Boolean = False
            Dim cMenuT As String = curr_menu_Type
            Dim sbt As String = ""
            Dim sbn As String = ""

            If curr_menu_Type.Contains("{") Then
                specialLoc = True
                ' For example, "{3,10,5}" becomes cMenuT "3" with a filter on point 10,5. If there
                ' are fewer than three parts, cMenuT keeps the raw braced text and the filter
                ' stays empty.
                Dim arr As String() = cMenuT.Replace("{", "").Replace("}", "").Split(",")
                If Not arr.Length < 3 Then
                    cMenuT = arr(0)
                    sbt = arr(1)
                    sbn = arr(2)
                End If
            End If

            For Each c As Control In ctrlParent.Controls
                If c.Tag IsNot Nothing Then
                    Dim sTag As String = c.Tag
                    If sTag.Length > 0 Then
                        Dim split As String() = sTag.Split(",")
                        If split.Length = 2 Then
                            Dim ctrlValue As String = c.Text
                            'do Nada if the control is empty - only if we aren't chosing
                            If ctrlValue = "" And includeAll = True Then
                                ctrlValue = "0"
                            End If
                            ' Only items of the chosen menu type are packed. A tagged control
                            ' whose item belongs to another menu adds nothing.
                            If ctrlValue <> "" Or includeAll = True Then
                                For Each itm As CSV_Data_Item In masterItems
                                    If itm.point_index = split(0) And itm.point_number = split(1) Then
                                        If itm.menu_type = cMenuT Then
                                            If itm.expect_Values <> "0" Then
                                                ' The control text is matched against the lookup
                                                ' entries, and the position found is sent as a byte.
                                                ' For example, "On" in "Off,On" sends 1. Text that
                                                ' is not in the list adds nothing. Exit For stops at
                                                ' the first match, so duplicate entries use the
                                                ' lower position.
                                                Dim stringLookupList As String() = itm.stringLookup.Split(",")
                                                Dim cntr As Integer = stringLookupList.Length - 1
                                                For l As Integer = 0 To cntr
                                                    If stringLookupList(l) = ctrlValue Then
                                                        If specialLoc = True Then
                                                            If itm.point_index = sbt And itm.point_number = sbn Then
                                                                values.Add(New DNP_Data_Struct(CByte(itm.point_index), CByte(itm.point_number), CByte(l)))
                                                            End If
                                                        Else
                                                            values.Add(New DNP_Data_Struct(CByte(itm.point_index), CByte(itm.point_number), CByte(l)))
                                                        End If
                                                        Exit For
                                                    End If
                                                Next
                                            Else
                                                ' A non-numeric scale factor defaults to 1. A
                                                ' numeric factor is passed through CUShort, so it
                                                ' must fit in 0 to 65535 or the conversion throws.
                                                Dim scale_Factor As Integer = 1
                                                If IsNumeric(itm.scale_Factor) Then
                                                    scale_Factor = CUShort(itm.scale_Factor)
                                                End If

                                                Dim value As UShort = 0
                                                ' This is the reverse of the mm:ss display. "02:05"
                                                ' gives 2*60 + 5 = 125. Text without a colon sends
                                                ' 0.
                                                If scale_Factor = 55555 Then
                                                    If ctrlValue.Contains(":") Then
                                                        Dim split2 As String() = ctrlValue.Split(":")
                                                        Dim min As Integer = Integer.Parse(split2(0)) * 60
                                                        Dim sec As Integer = Integer.Parse(split2(1))
                                                        value = CUShort(min + sec)
                                                    Else
                                                        value = 0
                                                    End If
                                                ElseIf scale_Factor = 4444 Then
                                                    ' A non-negative value under 65535 is sent as it is.
                                                    ' A negative value goes through TAPSignedtoUnsigned.
                                                    If CDbl(ctrlValue) >= 0 Then
                                                        If CDbl(ctrlValue) < 65535 Then
                                                            value = CUShort(ctrlValue)
                                                        End If
                                                    Else
                                                        Dim x As UShort = CUShort(TAPSignedtoUnsigned(ctrlValue))
                                                        If x <= 65535 Then
                                                            value = x
                                                        End If
                                                    End If
                                                Else
                                                    ' A non-numeric text makes CDbl throw, and the outer
                                                    ' handler then skips the rest of this container.
                                                    If CDbl(ctrlValue) >= 0 Then
                                                        If CDbl(ctrlValue) <= 65535 Then
                                                            ' For example, "25" with factor 10 sends 250. Input
                                                            ' that fails these range checks leaves value at 0,
                                                            ' and that 0 is still added below.
                                                            If (CUShort(ctrlValue) * scale_Factor) < 65535 Then
                                                                value = CDbl(ctrlValue) * scale_Factor
                                                            End If
                                                        End If
                                                    Else
                                                        ' A negative input is scaled first, for example -2.5
                                                        ' * 10 = -25, and then converted with
                                                        ' TAPSignedtoUnsigned.
                                                        Dim x As UShort = CUShort(TAPSignedtoUnsigned(CInt(CDbl(ctrlValue) * scale_Factor)))
                                                        If x <= 65535 Then
                                                            value = x
                                                        End If
                                                    End If
                                                End If
                                                ' With a braced menu filter, only the one named
                                                ' point is added, and every other match is dropped.
                                                If specialLoc = True Then
                                                    If itm.point_index = sbt And itm.point_number = sbn Then
                                                        values.Add(New DNP_Data_Struct(CByte(itm.point_index), CByte(itm.point_number), value))
                                                    End If
                                                Else
                                                    values.Add(New DNP_Data_Struct(CByte(itm.point_index), CByte(itm.point_number), value))
                                                End If
                                            End If
                                        End If
                                    End If
                                Next
                            End If
                        ElseIf split.Length = 3 Then
                            ' Time and date keyword controls add only their named point with value
                            ' 0, and only for menu type 8.
                            If cMenuT = 8 Then
                                Select Case split(0)
                                    Case "TimeFormat", "DateFormat"
                                        values.Add(New DNP_Data_Struct(CByte(split(1)), CByte(split(2)), 0))
                                End Select
                            End If
                        ElseIf split.Length = 5 Then
                            If cMenuT = 8 Then
                                Select Case split(0)
                                    Case "OP"
                                        Dim opValue As String = c.Text
                                        If IsNumeric(opValue) Then
                                            Dim op As Integer = CInt(opValue)
                                            ' The integer is split into 16-bit halves. For
                                            ' example, 70000 gives high 1 and low 4464. The low
                                            ' half goes to the second point pair and is added
                                            ' first.
                                            Dim high As Integer = op \ 65536
                                            Dim low As Integer = op Mod 65536
                                            values.Add(New DNP_Data_Struct(CByte(split(3)), CByte(split(4)), Convert.ToUInt16(low)))
                                            values.Add(New DNP_Data_Struct(CByte(split(1)), CByte(split(2)), Convert.ToUInt16(high)))
                                        End If
                                End Select
                            End If
                        ElseIf split.Length = 7 Then
                            If cMenuT = 2 Then
                                If Not specialLoc Then
                                    Select Case split(0)
                                        Case "DATE"
                                            ' The date comes from UCAdvConfig.txtPCDate rather
                                            ' than from this control, and it is written to the
                                            ' fixed points 10,234 to 10,236 instead of the Tag's
                                            ' pairs. For example, "06/15/2024" sends 15, 6 and
                                            ' 2024.
                                            Dim arr As String() = UCAdvConfig.txtPCDate.Text.Split("/")
                                            If Not arr.Length < 3 Then
                                                'month
                                                'index,number 10,234 
                                                values.Add(New DNP_Data_Struct(10, 234, Convert.ToUInt16(arr(1))))
                                                values.Add(New DNP_Data_Struct(10, 235, Convert.ToUInt16(arr(0))))
                                                values.Add(New DNP_Data_Struct(10, 236, Convert.ToUInt16(arr(2))))
                                            End If
                                        Case "TIME"
                                            ' The time text is read as hour:minute:second from
                                            ' UCAdvConfig.txtPCTime and sent to the fixed points
                                            ' 10,231 to 10,233. Fewer than three parts sends
                                            ' nothing.
                                            Dim arr As String() = UCAdvConfig.txtPCTime.Text.Split(":")
                                            If Not arr.Length < 3 Then
                                                'sec,min,hour
                                                values.Add(New DNP_Data_Struct(10, 231, Convert.ToUInt16(arr(2))))
                                                values.Add(New DNP_Data_Struct(10, 232, Convert.ToUInt16(arr(1))))
                                                values.Add(New DNP_Data_Struct(10, 233, Convert.ToUInt16(arr(0))))
                                            End If
                                    End Select
                                End If
                            End If
                        ElseIf split.Length = 8 Then
                            ' The menu type is taken from the first point pair only, and all four
                            ' parts are sent together under it.
                            If getMenuType(split(0), split(1)) = cMenuT Then
                                Dim ctrlValue As String = c.Text
                                If ctrlValue = "" And includeAll = True Then
                                    ctrlValue = "0"
                                End If
                                'do nada if the control is empty - only if we aren't chosing
                                If ctrlValue <> "" Or includeAll = True Then
                                    For i As Integer = 0 To 3
                                        If specialLoc = True Then
                                            If CByte(split(i * 2)) = sbt And CByte(split(i * 2 + 1)) = sbn Then
                                                ' GetByteByLocation receives the part position i and
                                                ' the "." separator to pick this point's value out
                                                ' of the dotted text.
                                                values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), GetByteByLocation(split(i * 2), split(i * 2 + 1), cMenuT, ctrlValue, i, ".")))
                                            End If
                                        Else
                                            values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), GetByteByLocation(split(i * 2), split(i * 2 + 1), cMenuT, ctrlValue, i, ".")))
                                        End If
                                    Next
                                End If
                            End If
                        ElseIf split.Length = 10 Then
                            If getMenuType(split(0), split(1)) = cMenuT Then
                                Dim ctrlValue As String = c.Text
                                If ctrlValue = "" And includeAll = True Then
                                    ctrlValue = "0"
                                End If
                                If ctrlValue <> "" Or includeAll = True Then
                                    ' This is the reverse of the ten-character display. Up to ten
                                    ' characters become bytes, and shorter text is padded with
                                    ' zero bytes. A character above code 255 makes Convert.ToByte
                                    ' throw.
                                    Dim rawdata() As Char = ctrlValue.ToCharArray
                                    Dim b(9) As Byte
                                    Dim bval As List(Of UShort)
                                    Dim len As Integer = Math.Min(rawdata.Length - 1, 9)
                                    For i As Integer = 0 To len
                                        b(i) = Convert.ToByte(rawdata(i))
                                    Next
                                    bval = New List(Of UShort)
                                    ' The bytes are packed in pairs, high byte first. "AB" gives
                                    ' 65*256 + 66 = 16706. The "0" default from includeAll is the
                                    ' character 48, so it sends 12288 followed by zeros.
                                    For i As Integer = 0 To 8 Step 2
                                        Dim byte1 As UShort = b(i)
                                        Dim byte2 As UShort = b(i + 1)
                                        Dim ss As UShort = CUShort((byte1 << 8) + byte2)
                                        bval.Add(ss)
                                    Next
                                    For i As Integer = 0 To 4
                                        If specialLoc = True Then
                                            If CByte(split(i * 2)) = sbt And CByte(split(i * 2 + 1)) = sbn Then
                                                values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), bval(i)))
                                            End If
                                        Else
                                            values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), bval(i)))
                                        End If
                                    Next
                                End If
                            End If
                        ElseIf split.Length = 12 Then
                            If getMenuType(split(0), split(1)) = cMenuT Then
                                Dim ctrlValue As String = c.Text
                                If ctrlValue = "" And includeAll = True Then
                                    ctrlValue = "0"
                                End If
                                'do nada if the control is empty
                                If ctrlValue <> "" Or includeAll = True Then
                                    For i As Integer = 0 To 5
                                        If specialLoc = True Then
                                            If CByte(split(i * 2)) = sbt And CByte(split(i * 2 + 1)) = sbn Then
                                                ' Each of the six colon-separated parts is sent
                                                ' through GetByteByLocation with its position and
                                                ' ":" as the separator.
                                                values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), GetByteByLocation(split(i * 2), split(i * 2 + 1), cMenuT, ctrlValue, i, ":")))
                                            End If
                                        Else
                                            values.Add(New DNP_Data_Struct(CByte(split(i * 2)), CByte(split(i * 2 + 1)), GetByteByLocation(split(i * 2), split(i * 2 + 1), cMenuT, ctrlValue, i, ":")))
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    End If
                End If
                If c.HasChildren Then
                    ' The original curr_menu_Type string is passed down, so each level parses the
                    ' braced filter again.
                    loadValuesfromControls(c, values, curr_menu_Type, includeAll)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the menu type of the first master item matching the point.
    ''' </summary>
    Private Function getMenuType(index As String, number As String) As String
        Dim found As Boolean = False
        For Each itm As CSV_Data_Item In masterItems
            If itm.point_index = index And itm.point_number = number Then
                Return itm.menu_type
            End If
        Next
        ' -1 is returned when the point is unknown, and it is converted to the string "-1", so the
        ' caller's menu comparison does not match and nothing is sent.
        Return -1
    End Function

End Class
