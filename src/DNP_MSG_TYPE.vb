''' <summary>
''' One device point: index, number and its 16-bit value.
''' </summary>
Public Structure DNP_Data_Struct
    Public point_Index As Byte
    Public point_No As Byte
    Public data As UShort

    Public Sub New(index As Byte, number As Byte, value As UShort)
        point_Index = index
        point_No = number
        data = value
    End Sub
End Structure

''' <summary>
''' A device message: length byte (counting itself and the checksum), command, data type, point
''' records, and a checksum that makes all bytes add up to 0 modulo 256.
''' </summary>
Public Class DNP_MSG_TYPE
    Public DNP_DATA_TYPE As MJEDATATYPE
    ''' <summary>
    ''' The point records, or Nothing when the message holds none.
    ''' </summary>
    Public data As Byte()

    ''' <summary>
    ''' A WRITE carries index, number and value (high byte first) of each point the panel shows; a
    ''' READ carries index and number of each point of the menu, or the one point of a "{menu,index,
    ''' number}" tag. "500" writes only the clock points of Advanced Config; "600" asks for the logs.
    ''' </summary>
    Public Shared Function createOutgoingPacket(menuType As String, dash As FrmDash, cmd As COMMANDTYPE) As Byte()
        ' "{menu,index,number}" names one point of a menu; a plain tag is the menu alone.
        Dim parts As String() = menuType.Replace("{", "").Replace("}", "").Split(","c)
        Dim body As New List(Of Byte)
        If cmd = COMMANDTYPE.WRITE Then
            Dim points As New List(Of DNP_Data_Struct)
            dash.loadValuesfromControls(dash, points, If(menuType = "500", "2", menuType), False)
            For Each p As DNP_Data_Struct In points
                If menuType <> "500" OrElse (p.point_Index = 10 AndAlso p.point_No >= 231 AndAlso p.point_No <= 236) Then
                    body.AddRange({p.point_Index, p.point_No, CByte(p.data >> 8), CByte(p.data And &HFF)})
                End If
            Next
        ElseIf menuType.Contains("{") Then
            body.AddRange({CByte(parts(1)), CByte(parts(2))})
        ElseIf menuType <> "600" Then
            For Each item As CSV_Data_Item In dash.masterItems
                If item.menu_type = menuType Then
                    body.AddRange({CByte(item.point_index), CByte(item.point_number)})
                End If
            Next
        End If

        Dim packet As New List(Of Byte) From {CByte(body.Count + 4), cmd, dataTypeOf(parts(0))}
        packet.AddRange(body)
        Dim sum As Integer = packet.Sum(Function(b) CInt(b))
        packet.Add(CByte((256 - sum Mod 256) Mod 256))
        Return packet.ToArray()
    End Function

    Private Shared Function dataTypeOf(menu As String) As Byte
        Select Case menu
            Case "1" : Return MJEDATATYPE.CONFIG_SETTING
            Case "2", "500" : Return MJEDATATYPE.ADV_CONFIG_SETTING
            Case "3" : Return MJEDATATYPE.REGULATOR_SETTING
            Case "4" : Return MJEDATATYPE.COMM_DATA_REQ
            Case "7" : Return MJEDATATYPE.DIAGNOSTIC_COMMAND
            Case "8" : Return MJEDATATYPE.COUNTERS_DATA_NOTIFY
            Case "9" : Return MJEDATATYPE.METERING_DATA_NOTIFY
            Case "10" : Return MJEDATATYPE.FWD_DEMAND_DATA_NOTIFY
            Case "12" : Return MJEDATATYPE.EVENT_DATA_NOTIFY
            Case "14" : Return MJEDATATYPE.TAP_OPER_COMMAND
            Case "15" : Return MJEDATATYPE.MAINT_DATA_REQ
            Case "17" : Return MJEDATATYPE.MAINT_DATA_INIT10
            Case "600" : Return MJEDATATYPE.READ_LOG
            Case Else : Return CByte(menu)
        End Select
    End Function

    ''' <summary>
    ''' Takes a whole message as the readers pass it, length byte included.
    ''' </summary>
    Public Shared Function DNPFromBytes(msg As Byte()) As DNP_MSG_TYPE
        Dim newMsg As New DNP_MSG_TYPE
        newMsg.DNP_DATA_TYPE = CType(msg(2), MJEDATATYPE)
        If msg.Length > 4 Then
            newMsg.data = msg.Skip(3).Take(msg.Length - 4).ToArray()
        End If
        Return newMsg
    End Function

    ''' <summary>
    ''' Reads the four-byte point records: index, number, value high byte, value low byte.
    ''' </summary>
    Public Shared Function DataPointsFromDataBytes(data As Byte()) As List(Of DNP_Data_Struct)
        Dim points As New List(Of DNP_Data_Struct)
        For i As Integer = 0 To data.Length - 4 Step 4
            points.Add(New DNP_Data_Struct(data(i), data(i + 1), CUShort(data(i + 2)) << 8 Or data(i + 3)))
        Next
        Return points
    End Function
End Class
