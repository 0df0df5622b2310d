''' <summary>
''' Access bits of a datapoint (IDatapoint.Access) as the unit screens test them; the same bits as
''' the controls' DatapointAccess. A datapoint with Update access is an action: configuring both
''' sides sends the companion row as the fixed update row (unit 0, group ValrevexIDs.UpdateGroup,
''' datapoint 1, item 0).
''' </summary>
<Flags()> Public Enum ValrevexAccess As Byte
    CanRead = DatapointAccess.Read
    CanWrite = DatapointAccess.Write
    Update = DatapointAccess.Action
End Enum

''' <summary>
''' IDs the unit screens put in a configure request where no unit or group of the unit is meant.
''' </summary>
Public Enum ValrevexIDs As Integer
    NoUnit = 0
    UpdateGroup = &H7FFFFFFF
End Enum
