''' <summary>
''' One row of Master.csv: a device point, the menu it belongs to, its lookup list and scale.
''' </summary>
Public Class CSV_Data_Item
    Public menu_type As String
    Public point_index As String
    Public point_number As String
    Public expect_Values As String
    Public current_Values As String
    Public scale_Factor As String
    Public stringLookup As String
End Class
