''' <summary>
''' Plain record of one alarm: numeric id, name and description text.
''' </summary>
Public Structure DefAlarm
    Public alarm_id As Integer
    Public alarm_name As String
    Public alarm_description As String
End Structure
