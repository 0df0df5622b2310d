' Test double: no IUnit/IGroup/IDatapoint implementation exists outside the tests yet (the service's
' Data.Unit/Group/Datapoint are not in its build), so this small in-memory unit stands in for the
' service's unit with one group of datapoints. Only what the controls read does anything.
Imports Lextm.SharpSnmpLib
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums

Namespace Controls

    Public Class StandInDatapoint
        Implements IDatapoint

        Public DpName As String
        Public DpValues As String()
        Public DpAllowed As String()
        Public DpAccess As Byte = 3
        Public DpType As DatapointTypes = DatapointTypes.TEXT
        Public DpInitName As String

        Public Sub New(name As String, allowed As String(), ParamArray values As String())
            DpName = name : DpAllowed = allowed : DpValues = values
        End Sub

        Public ReadOnly Property AllowedTags As Byte() Implements IDatapoint.AllowedTags
            Get
                If DpAllowed Is Nothing Then Return Nothing
                Return Enumerable.Range(0, DpAllowed.Length).Select(Function(i) CByte(i)).ToArray()
            End Get
        End Property
        Public Function AllowedValueDescription(index As Integer) As String Implements IDatapoint.AllowedValueDescription
            Return DpAllowed(index)
        End Function
        Public ReadOnly Property AllowedValues As String() Implements IDatapoint.AllowedValues
            Get
                Return DpAllowed
            End Get
        End Property
        Public Function ValueStatus(value As String) As DatapointValueStatus Implements IDatapoint.ValueStatus
            Return DatapointValueStatus.valrevexStatusNoStatus
        End Function
        Public Function ValueTag(value As String) As Byte Implements IDatapoint.ValueTag
            If DpAllowed Is Nothing Then Return 0
            Return CByte(Math.Max(Array.IndexOf(DpAllowed, value), 0))
        End Function
        Public ReadOnly Property UsedForTraffic As Boolean Implements IDatapoint.UsedForTraffic
        Public ReadOnly Property Description As String Implements IDatapoint.Description
        Public ReadOnly Property InitDpName As String Implements IDatapoint.InitDpName
            Get
                Return DpInitName
            End Get
        End Property
        Public ReadOnly Property Name As String Implements IDatapoint.Name
            Get
                Return DpName
            End Get
        End Property
        Public ReadOnly Property Units As String Implements IDatapoint.Units
        Public ReadOnly Property Access As Byte Implements IDatapoint.Access
            Get
                Return DpAccess
            End Get
        End Property
        Public ReadOnly Property Type As DatapointTypes Implements IDatapoint.Type
            Get
                Return DpType
            End Get
        End Property
        Public ReadOnly Property NumberOfItems As Integer Implements IDatapoint.NumberOfItems
            Get
                Return DpValues.Length
            End Get
        End Property
        Public Function Value(Optional index As Integer = 0) As String Implements IDatapoint.Value
            Return DpValues(index)
        End Function
        Public Property Values As String() Implements IDatapoint.Values
            Get
                Return DpValues
            End Get
            Set(v As String())
                DpValues = v
            End Set
        End Property
        Public ReadOnly Property OID As ObjectIdentifier Implements IDatapoint.OID
        Public ReadOnly Property StatusOID As ObjectIdentifier Implements IDatapoint.StatusOID
        Public ReadOnly Property TextOID As ObjectIdentifier Implements IDatapoint.TextOID
        Public ReadOnly Property StartInstanceIndex As UInteger Implements IDatapoint.StartInstanceIndex
        Public Function TranslateData(values As IDictionary(Of UInteger, Variable), status As IDictionary(Of UInteger, Variable), text As IDictionary(Of UInteger, Variable)) As String() Implements IDatapoint.TranslateData
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class StandInGroup
        Implements IGroup

        Public ReadOnly Points As New List(Of IDatapoint)

        Public ReadOnly Property Name As String Implements IGroup.Name
            Get
                Return "Group"
            End Get
        End Property
        ' Negative: the group does not depend on a path element.
        Public ReadOnly Property DependsOnPath As Short Implements IGroup.DependsOnPath
            Get
                Return -1
            End Get
        End Property
        Public ReadOnly Property UsedForTraffic As Boolean Implements IGroup.UsedForTraffic
        Public ReadOnly Property NMS As Boolean Implements IGroup.NMS
        Public ReadOnly Property Datapoints As IList(Of IDatapoint) Implements IGroup.Datapoints
            Get
                Return Points
            End Get
        End Property
        Public Function DatapointsValues() As String()() Implements IGroup.DatapointsValues
            Return Points.Select(Function(p) p.Values).ToArray()
        End Function
        Public Function DatapointIndexByName(name As String) As Integer Implements IGroup.DatapointIndexByName
            For i As Integer = 0 To Points.Count - 1
                If Points(i).Name = name Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The group's values as the unit screen hands them to the controls.</summary>
        Public Function Data() As Array
            Return Points.Select(Function(p) CType(p.Values.Cast(Of Object).ToArray(), Array)).ToArray()
        End Function
    End Class

    Public Class StandInUnit
        Implements IUnit

        Public ReadOnly GroupList As New List(Of IGroup)

        Public ReadOnly Property PhysicalID As Integer Implements IPhysicalEntity.PhysicalID
        Public ReadOnly Property ParentIDs As Integer() Implements IPhysicalEntity.ParentIDs
        Public ReadOnly Property Children As IDictionary(Of Integer, IPhysicalEntity) = New Dictionary(Of Integer, IPhysicalEntity) Implements IPhysicalEntity.Children
        Public ReadOnly Property Parents As IList(Of IPhysicalEntity) = New List(Of IPhysicalEntity) Implements IPhysicalEntity.Parents
        Public Property OperationalState As EntityOperState? Implements IPhysicalEntity.OperationalState
        Public Property AlarmStatus As EntityAlarmStatus? Implements IPhysicalEntity.AlarmStatus
        Public ReadOnly Property ParentRelPosition As Integer Implements IPhysicalEntity.ParentRelPosition
        Public ReadOnly Property IsFRU As Boolean Implements IPhysicalEntity.IsFRU
        Public ReadOnly Property Description As String Implements IPhysicalEntity.Description
        Public ReadOnly Property VendorType As ObjectIdentifier Implements IPhysicalEntity.VendorType
        Public ReadOnly Property Name As String = "Unit" Implements IPhysicalEntity.Name
        Public ReadOnly Property SerialNumber As String Implements IPhysicalEntity.SerialNumber
        Public ReadOnly Property HardwareVersion As String Implements IPhysicalEntity.HardwareVersion
        Public ReadOnly Property FirmwareVersion As String Implements IPhysicalEntity.FirmwareVersion
        Public ReadOnly Property SoftwareVersion As String Implements IPhysicalEntity.SoftwareVersion
        Public ReadOnly Property ModelName As String Implements IPhysicalEntity.ModelName
        Public Property [Alias] As String Implements IPhysicalEntity.Alias
        Public ReadOnly Property Uris As IEnumerable(Of String) = New String() {} Implements IPhysicalEntity.Uris
        Public ReadOnly Property CanSetAlias As Boolean Implements IPhysicalEntity.CanSetAlias
        Public ReadOnly Property Address As String Implements IUnit.Address
        Public ReadOnly Property FirstTreeNodeID As ULong Implements IUnit.FirstTreeNodeID
        Public Function IsConnected() As Boolean Implements IUnit.IsConnected
            Return True
        End Function
        Public ReadOnly Property Subpath As ULong Implements IUnit.Subpath
        Public ReadOnly Property Side As Byte Implements IUnit.Side
        Public ReadOnly Property CustomControl As String Implements IUnit.CustomControl
        Public ReadOnly Property UsedForTraffic As Boolean Implements IUnit.UsedForTraffic
        Public ReadOnly Property Type As String Implements IUnit.Type
        Public Function Sdh() As Boolean Implements IUnit.Sdh
            Return False
        End Function
        Public ReadOnly Property FibreDataFormat As FibreFormats Implements IUnit.FibreDataFormat
        Public Function GetPathElements() As Integer() Implements IUnit.GetPathElements
            Return New Integer() {}
        End Function
        Public Function GetPathElementsAsStrings() As String() Implements IUnit.GetPathElementsAsStrings
            Return New String() {}
        End Function
        Public Function GetParentPathElement() As String Implements IUnit.GetParentPathElement
            Return ""
        End Function
        Public Sub Reset(SessionID As Integer) Implements IUnit.Reset
        End Sub
        Public Sub UpgradeFirmware(filename As String) Implements IUnit.UpgradeFirmware
        End Sub
        Public Sub SetTime(dt As DateTime) Implements IUnit.SetTime
        End Sub
        Public Sub RefreshSubscription(group As Integer) Implements IUnit.RefreshSubscription
        End Sub
        Public Sub DeleteGroupData() Implements IUnit.DeleteGroupData
        End Sub
        Public Function GetGroupData(group As Integer) As String()() Implements IUnit.GetGroupData
            Return GroupList(group).DatapointsValues()
        End Function
        Public Function Groups() As IList(Of IGroup) Implements IUnit.Groups
            Return GroupList
        End Function
    End Class

End Namespace
