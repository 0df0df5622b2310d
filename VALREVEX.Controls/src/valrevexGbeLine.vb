' Shows a grid of per-slot path readings, 24 rows by 10 columns, for one line port, and lets the
' user step the transmitted H4 test digit of the selected TDM pipe. Polled group data enters
' through RefreshFromArray. It copies the data into per-datapoint arrays, rebuilds StsMap from the
' TDM slot assignments, sets ShowData from the topology and repaints through Redraw. Two parallel
' datapoint sets exist: readers use set 1 when UnitOption is below 2 and FirmwareVersion below 32,
' and set 2 otherwise. Edits live in H4Xmt_*Now and are compared with the read-back H4Xmt_*Val;
' Configure, ConfigureDone and Undo turn the differences into write and undo batches.
Imports VALREVEX.Objects
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Extensions
''' <summary>
''' Host contract: Init must run first to resolve every datapoint index by name in group grpindex.
''' After that the host feeds RefreshFromArray with polled data. Writes go through Configure, then
''' ConfigureDone; the host may later pop them with Undo. SetValue and cmdIncH4 are the only paths
''' that change the working H4 values.
''' </summary>
Public Class valrevexGbeLine
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' These strings are the datapoint names that Init resolves through DatapointIndexByName. The
    ''' _1 names belong to the set read when UnitOption &lt; 2 and FirmwareVersion &lt; 32, the _2
    ''' names to the other set. Status, BER, CV and E100 are single names used by both.
    ''' </summary>
    Private Const nameStatus As String = "Status-P"
    Private Const nameBerP As String = "BER-P"
    Private Const nameCvP As String = "CV-P"
    Private Const nameFarBerP As String = "Far-BER-P"
    Private Const nameFarCvP As String = "Far-CV-P"
    Private Const nameE100Mode As String = "SrcE100"
    Private Const nameTdm1Cfg1 As String = "Tdm1AssignSts_1"
    Private Const nameTdm2Cfg1 As String = "Tdm2AssignSts_1"
    Private Const nameTdm3Cfg1 As String = "Tdm3AssignSts_1"
    Private Const nameTdm4Cfg1 As String = "Tdm4AssignSts_1"
    Private Const nameNumSlots1 As String = "NumSlots_1"
    Private Const nameTopology1 As String = "Topology_1"
    Private Const nameH4Xmt_1 As String = "H4Xmt_1"
    Private Const nameH4Rcv_1 As String = "H4Rcv_1"
    Private Const nameF2Rcv_1 As String = "F2Rcv_1"
    ''' <summary>
    ''' The name looked up here is "XmtH4_1". The result goes to RcvH4_1Index, and RefreshFromArray
    ''' copies that datapoint into RcvH4_1Val.
    ''' </summary>
    Private Const nameRcvH4_1 As String = "XmtH4_1"
    Private Const nameTdm1Cfg2 As String = "Tdm1AssignSts_2"
    Private Const nameTdm2Cfg2 As String = "Tdm2AssignSts_2"
    Private Const nameTdm3Cfg2 As String = "Tdm3AssignSts_2"
    Private Const nameTdm4Cfg2 As String = "Tdm4AssignSts_2"
    Private Const nameNumSlots2 As String = "NumSlots_2"
    Private Const nameTopology2 As String = "Topology_2"
    Private Const nameH4Xmt_2 As String = "H4Xmt_2"
    Private Const nameH4Rcv_2 As String = "H4Rcv_2"
    Private Const nameF2Rcv_2 As String = "F2Rcv_2"
    Private Const nameZ2Rcv_2 As String = "Z2Rcv_2"
    ''' <summary>
    ''' Group number counted from 1: Init reads unit.Groups()(grpindex - 1), so it must be set
    ''' before Init. Redraw also compares it with 5 to choose the left or right port wording in the
    ''' H4 transmit help text.
    ''' </summary>
    Public grpindex As Short = 0

    ''' <summary>
    ''' Datapoint objects from Init, used for descriptions, allowed values and value status. They
    ''' stay Nothing until Init succeeds, and most Redraw branches fall back to an empty Tag when
    ''' one is Nothing.
    ''' </summary>
    Private dpStatus As IDatapoint = Nothing
    Private dpBerP As IDatapoint = Nothing
    Private dpCvP As IDatapoint = Nothing
    Private dpFarBerP As IDatapoint = Nothing
    Private dpFarCvP As IDatapoint = Nothing
    Private dpH4Xmt_1 As IDatapoint = Nothing
    Private dpH4Rcv_1 As IDatapoint = Nothing
    Private dpH4Xmt_2 As IDatapoint = Nothing
    Private dpH4Rcv_2 As IDatapoint = Nothing
    Private dpZ2Rcv_2 As IDatapoint = Nothing

    ''' <summary>
    ''' Positions within the group returned by DatapointIndexByName. RefreshFromArray uses them to
    ''' pick each datapoint's array out of GroupData. SetValue and Configure compare against or emit
    ''' the two H4Xmt indices.
    ''' </summary>
    Private StatusIndex, BerPIndex, CvPIndex, FarBerPIndex, FarCvPIndex As Short
    Private E100ModeIndex As Short
    Private Tdm1CfgIndex1, Tdm2CfgIndex1, Tdm3CfgIndex1, Tdm4CfgIndex1, NumSlotsIndex1, TopologyIndex1, H4Xmt_1Index, H4Rcv_1Index, F2Rcv_1Index, RcvH4_1Index As Short
    Private Tdm1CfgIndex2, Tdm2CfgIndex2, Tdm3CfgIndex2, Tdm4CfgIndex2, NumSlotsIndex2, TopologyIndex2, H4Xmt_2Index, H4Rcv_2Index, F2Rcv_2Index, Z2Rcv_2Index As Short

    ''' <summary>
    ''' Per-slot arrays are declared (24), giving 25 elements, but only elements 0 to 23 are filled,
    ''' one per slot; the (4) arrays are filled per TDM pipe 0 to 3. The integer H4, F2 and Z2
    ''' receive arrays hold raw bytes that Redraw decodes bitwise.
    ''' </summary>
    Private StatusVal(24) As String
    Private BerPVal(24) As String
    Private CvPVal(24) As Integer
    Private FarBerPVal(24) As String
    Private FarCvPVal(24) As String
    Private E100ModeVal(4) As Boolean
    Private Tdm1CfgVal1(23) As String
    Private Tdm2CfgVal1(23) As String
    Private Tdm3CfgVal1(23) As String
    Private Tdm4CfgVal1(23) As String
    Private NumSlotsVal1(4) As Integer
    Private TopologyVal1(4) As String
    ''' <summary>
    ''' H4Xmt_1Now is the working value that cmdIncH4 and SetValue change; H4Xmt_1Val is the last
    ''' value read back. Any index where they differ counts as a pending edit in GetConfigureCount,
    ''' Configure and checkForConfig, and Redraw paints it Wheat. The _2 pair below follows the same
    ''' rule.
    ''' </summary>
    Private H4Xmt_1Now(4) As String
    Private H4Xmt_1Val(4) As String
    Private H4Rcv_1Val(24) As Integer
    Private F2Rcv_1Val(24) As Integer
    Private RcvH4_1Val(24) As Integer
    Private Tdm1CfgVal2(23) As String
    Private Tdm2CfgVal2(23) As String
    Private Tdm3CfgVal2(23) As String
    Private Tdm4CfgVal2(23) As String
    Private NumSlotsVal2(4) As Integer
    Private TopologyVal2(4) As String
    Private H4Xmt_2Now(4) As String
    Private H4Xmt_2Val(4) As String
    Private H4Rcv_2Val(24) As Integer
    Private F2Rcv_2Val(24) As Integer
    Private Z2Rcv_2Val(24) As Integer

    ''' <summary>
    ''' Undo batches held as a stack. Configure pushes one values array and one indices array.
    ''' ConfigureDone(Failed) and Undo pop the newest pair by position Count, since a VB Collection
    ''' counts from 1, so the two collections must always grow and shrink together.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    ''' <summary>
    ''' Set while a working H4 value differs from its read-back. RefreshFromArray does nothing while
    ''' it is set, so polling cannot overwrite a pending edit.
    ''' </summary>
    Private m_IsEdited As Boolean

    ''' <summary>
    ''' Zero-based TDM pipe on display. It indexes the per-TDM arrays (0 to 4) and the first
    ''' dimension of StsMap; only 0 to 3 receive data.
    ''' </summary>
    Private m_SelectedTdm As Integer = 0
    Private m_PortRate As Integer = 24
    ''' <summary>
    ''' Held as Object but compared numerically with 32 and 2 to choose between the datapoint sets.
    ''' The constructor leaves both at 0, which selects set 1.
    ''' </summary>
    Private m_FirmwareVersion As Object = 0
    Private m_UnitOption As Object = 0
    Private m_TdmMode(4) As Boolean
    ''' <summary>
    ''' StsMap(tdm, slot) holds the slot number itself when that TDM has the slot assigned, -1 when
    ''' no TDM uses it, and -2 when another TDM holds it or the pipe's slot budget is exceeded.
    ''' Redraw uses a non-negative entry directly as the index into the per-slot arrays.
    ''' </summary>
    Private StsMap(4, 24) As Integer
    ''' <summary>
    ''' Per-slot flag set from the Status text while Redraw paints the Status column. Every other
    ''' column shows "-" for a slot whose flag is False.
    ''' </summary>
    Private StsOk(24) As Boolean
    ''' <summary>
    ''' Result of SetShow. When False, every column shows "-" instead of readings.
    ''' </summary>
    Private ShowData As Boolean
    ''' <summary>
    ''' Switches the header and help wording between SONET terms (STS-1, SPE) and SDH terms (VC-3,
    ''' TU-3).
    ''' </summary>
    Private m_FibreFormatSDH As Boolean
    ''' <summary>
    ''' Builds the 240 cell labels, ten columns of 24 rows. TabIndex is set to i so that Redraw can
    ''' recover the column as TabIndex \ 24 and the row as TabIndex Mod 24. For example, i = 100
    ''' gives column 4 (H4 receive), row 4, named "H4_Rcv5" at Top 42 + 4 * 16 = 106. Each column's
    ''' Left is the previous Left plus its width (47 + 86 = 133, 133 + 52 = 185, and so on), so the
    ''' columns touch.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Dim myIndex As Integer
        '==== create label controls that compose the panel
        For i As Integer = 0 To 239
            ' Row within the column, 0 to 23; it sets the vertical position and the 1-based number
            ' in the label's name.
            myIndex = i Mod 24

            ' The Status labels are added first, so they come before the other grid cells in
            ' Me.Controls; Redraw relies on this order.
            If i >= 0 AndAlso i <= 23 Then 'Status 
                Dim myStatus As New Label()
                Me.Controls.Add(myStatus)
                myStatus.Name = "Status" + (myIndex + 1).ToString
                myStatus.Height = 16
                myStatus.Width = 86
                myStatus.Top = 42 + myIndex * myStatus.Height
                myStatus.Left = 47
                myStatus.TabIndex = i
                myStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myStatus.TextAlign = ContentAlignment.MiddleCenter
                myStatus.BorderStyle = BorderStyle.Fixed3D
                ' CellEnter publishes the label's Tag. Redraw rewrites the Tag for each cell, so
                ' the hover help always describes the cell's current state.
                AddHandler myStatus.MouseEnter, AddressOf Me.CellEnter
                AddHandler myStatus.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 24 AndAlso i <= 47 Then ' slot rcv tdm
                Dim myTdm As New Label()
                Me.Controls.Add(myTdm)
                myTdm.Name = "Rcv_Tdm" + (myIndex + 1).ToString
                myTdm.Height = 16
                myTdm.Width = 52
                myTdm.Top = 42 + myIndex * myTdm.Height
                myTdm.Left = 133
                myTdm.TabIndex = i
                myTdm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myTdm.TextAlign = ContentAlignment.MiddleCenter
                myTdm.BorderStyle = BorderStyle.Fixed3D
                AddHandler myTdm.MouseEnter, AddressOf Me.CellEnter
                AddHandler myTdm.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 48 AndAlso i <= 71 Then 'Slots Used
                Dim mySlots As New Label()
                Me.Controls.Add(mySlots)
                mySlots.Name = "Slots_Used" + (myIndex + 1).ToString
                mySlots.Height = 16
                mySlots.Width = 52
                mySlots.Top = 42 + myIndex * mySlots.Height
                mySlots.Left = 185
                mySlots.TabIndex = i
                mySlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                mySlots.TextAlign = ContentAlignment.MiddleCenter
                mySlots.BorderStyle = BorderStyle.Fixed3D
                AddHandler mySlots.MouseEnter, AddressOf Me.CellEnter
                AddHandler mySlots.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 72 AndAlso i <= 95 Then 'path id used
                Dim myF2 As New Label()
                Me.Controls.Add(myF2)
                myF2.Name = "F2_Rcv" + (myIndex + 1).ToString
                myF2.Height = 16
                myF2.Width = 52
                myF2.Top = 42 + myIndex * myF2.Height
                myF2.Left = 237
                myF2.TabIndex = i
                myF2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myF2.TextAlign = ContentAlignment.MiddleCenter
                myF2.BorderStyle = BorderStyle.Fixed3D
                AddHandler myF2.MouseEnter, AddressOf Me.CellEnter
                AddHandler myF2.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 96 AndAlso i <= 119 Then 'H4 rcv
                Dim myH4Rcv As New Label()
                Me.Controls.Add(myH4Rcv)
                myH4Rcv.Name = "H4_Rcv" + (myIndex + 1).ToString
                myH4Rcv.Height = 16
                myH4Rcv.Width = 42
                myH4Rcv.Top = 42 + myIndex * myH4Rcv.Height
                myH4Rcv.Left = 289
                myH4Rcv.TabIndex = i
                myH4Rcv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myH4Rcv.TextAlign = ContentAlignment.MiddleCenter
                myH4Rcv.BorderStyle = BorderStyle.Fixed3D
                AddHandler myH4Rcv.MouseEnter, AddressOf Me.CellEnter
                AddHandler myH4Rcv.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 120 AndAlso i <= 143 Then 'h4 xmt
                Dim myH4Xmt As New Label()
                Me.Controls.Add(myH4Xmt)
                myH4Xmt.Name = "H4_Xmt" + (myIndex + 1).ToString
                myH4Xmt.Height = 16
                myH4Xmt.Width = 42
                myH4Xmt.Top = 42 + myIndex * myH4Xmt.Height
                myH4Xmt.Left = 331
                myH4Xmt.TabIndex = i
                myH4Xmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myH4Xmt.TextAlign = ContentAlignment.MiddleCenter
                myH4Xmt.BorderStyle = BorderStyle.Fixed3D
                AddHandler myH4Xmt.MouseEnter, AddressOf Me.CellEnter
                AddHandler myH4Xmt.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 144 AndAlso i <= 167 Then 'loc ber
                Dim myLocBer As New Label()
                Me.Controls.Add(myLocBer)
                myLocBer.Name = "LocBer" + (myIndex + 1).ToString
                myLocBer.Height = 16
                myLocBer.Width = 55
                myLocBer.Top = 42 + myIndex * myLocBer.Height
                myLocBer.Left = 373
                myLocBer.TabIndex = i
                myLocBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myLocBer.TextAlign = ContentAlignment.MiddleCenter
                myLocBer.BorderStyle = BorderStyle.Fixed3D
                AddHandler myLocBer.MouseEnter, AddressOf Me.CellEnter
                AddHandler myLocBer.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 168 AndAlso i <= 191 Then 'loc cv
                Dim myLocCv As New Label()
                Me.Controls.Add(myLocCv)
                myLocCv.Name = "LocCv" + (myIndex + 1).ToString
                myLocCv.Height = 16
                myLocCv.Width = 55
                myLocCv.Top = 42 + myIndex * myLocCv.Height
                myLocCv.Left = 428
                myLocCv.TabIndex = i
                myLocCv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myLocCv.TextAlign = ContentAlignment.MiddleCenter
                myLocCv.BorderStyle = BorderStyle.Fixed3D
                AddHandler myLocCv.MouseEnter, AddressOf Me.CellEnter
                AddHandler myLocCv.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 182 AndAlso i <= 215 Then 'far ber
                Dim myFarBer As New Label()
                Me.Controls.Add(myFarBer)
                myFarBer.Name = "FarBer" + (myIndex + 1).ToString
                myFarBer.Height = 16
                myFarBer.Width = 55
                myFarBer.Top = 42 + myIndex * myFarBer.Height
                myFarBer.Left = 483
                myFarBer.TabIndex = i
                myFarBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                myFarBer.TextAlign = ContentAlignment.MiddleCenter
                myFarBer.BorderStyle = BorderStyle.Fixed3D
                AddHandler myFarBer.MouseEnter, AddressOf Me.CellEnter
                AddHandler myFarBer.MouseLeave, AddressOf Me.CellLeave
            ElseIf i >= 216 AndAlso i <= 239 Then 'far cv
                Dim mySfCv As New Label()
                Me.Controls.Add(mySfCv)
                mySfCv.Name = "FarCv" + (myIndex + 1).ToString
                mySfCv.Height = 16
                mySfCv.Width = 55
                mySfCv.Top = 42 + myIndex * mySfCv.Height
                mySfCv.Left = 538
                mySfCv.TabIndex = i
                mySfCv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                mySfCv.TextAlign = ContentAlignment.MiddleCenter
                mySfCv.BorderStyle = BorderStyle.Fixed3D
                AddHandler mySfCv.MouseEnter, AddressOf Me.CellEnter
                AddHandler mySfCv.MouseLeave, AddressOf Me.CellLeave

            End If


        Next i
        ' Both at 0, so the set-1 test (UnitOption < 2 and FirmwareVersion < 32) holds until the
        ' host sets either property.
        m_FirmwareVersion = 0
        m_UnitOption = 0
    End Sub

    ''' <summary>
    ''' Designer-visible access to grpindex, which Init reads to select the group.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the rate repaints the grid at once.
    ''' </summary>
    Public Property PortRate() As Integer
        Get
            Return m_PortRate
        End Get
        Set(ByVal value As Integer)
            m_PortRate = value
            Redraw()
        End Set
    End Property
    ''' <summary>
    ''' Switching the pipe repaints immediately with the new StsMap row. ShowData is not recomputed
    ''' here, though: topology-based visibility changes only on the next RefreshFromArray. A value
    ''' outside 0 to 4 makes Redraw's first array read throw, and the error is reported through
    ''' PassError.
    ''' </summary>
    Public Property SelectedTdm() As Integer
        Get
            Return m_SelectedTdm
        End Get
        Set(ByVal value As Integer)
            m_SelectedTdm = value
            Redraw()
        End Set
    End Property

    ''' <summary>
    ''' Acts only on a real change, rewriting the header labels. Cell tags already set by Redraw
    ''' keep their old wording until the next repaint.
    ''' </summary>
    Public Property FibreFormatSDH() As Boolean
        Get
            Return m_FibreFormatSDH
        End Get
        Set(ByVal value As Boolean)
            If m_FibreFormatSDH <> value Then
                m_FibreFormatSDH = value
                UpdateLabels()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Crossing 32 switches the datapoint set, and Redraw repaints at once. StsMap is rebuilt only
    ''' by UpdateStsMap inside RefreshFromArray, so the slot map from the previous set stays in use
    ''' until the next refresh.
    ''' </summary>
    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal value As Integer)
            If m_FirmwareVersion <> value Then
                m_FirmwareVersion = value
                Redraw()
            End If
        End Set
    End Property
    ''' <summary>
    ''' As with FirmwareVersion: values 0 or 1, together with a firmware version below 32, select
    ''' set 1. The slot map is rebuilt only at the next refresh.
    ''' </summary>
    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal value As Integer)
            If m_UnitOption <> value Then
                m_UnitOption = value
                Redraw()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property over a five-element array, so Idx must be 0 to 4. Setting it does
    ''' not repaint.
    ''' </summary>
    Default Public Property TdmMode(ByVal Idx As Integer) As Boolean
        Get
            Return m_TdmMode(Idx)
        End Get
        Set(ByVal value As Boolean)
            m_TdmMode(Idx) = value
        End Set
    End Property

    ''' <summary>
    ''' When edited, returns one entry for each working H4 value that differs from its read-back:
    ''' set-1 entries first, then set-2, each the working string. The order matches GetIndicesArray
    ''' row by row. When not edited it returns Nothing. Example: if only H4Xmt_2Now(1) changed, the
    ''' result is a one-element array holding that string.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        If m_IsEdited Then
            Dim crTmpArray As Object
            Dim iCrTmp As Integer
            Dim iTmp As Integer

            ' Scratch buffer larger than the eight possible entries; only the first iCrTmp are
            ' copied out. If the flag is set while every value matches, the result is a
            ' zero-length array rather than Nothing.
            crTmpArray = Array.CreateInstance(Type.GetType("System.Object"), 38)
            iCrTmp = 0
            For iTmp = 0 To 3
                If H4Xmt_1Now(iTmp) <> H4Xmt_1Val(iTmp) Then
                    crTmpArray.SetValue(H4Xmt_1Now(iTmp), iCrTmp)
                    iCrTmp = iCrTmp + 1
                End If
            Next
            For iTmp = 0 To 3
                If H4Xmt_2Now(iTmp) <> H4Xmt_2Val(iTmp) Then
                    crTmpArray.SetValue(H4Xmt_2Now(iTmp), iCrTmp)
                    iCrTmp = iCrTmp + 1
                End If
            Next

            '*** copy final portion into values array
            Values = Array.CreateInstance(Type.GetType("System.Object"), iCrTmp)
            For iTmp = 0 To iCrTmp - 1
                Values.SetValue(crTmpArray.getValue(iTmp), iTmp)
            Next

        Else
            Values = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Companion to GetValueArray. Each row holds the datapoint index as returned by
    ''' DatapointIndexByName (column 0) and the TDM position (column 1), in the same order as the
    ''' values.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then

            Dim tmpArray As Object, TmpCreated As Integer, iFlag As Integer, UndoIndices As Integer

            ' Oversized scratch table; the copy below trims it to TmpCreated rows of two columns.
            tmpArray = Array.CreateInstance(Type.GetType("System.Object"), 126, 2)
            TmpCreated = 0
            For UndoIndices = 0 To 3
                If H4Xmt_1Now(UndoIndices) <> H4Xmt_1Val(UndoIndices) Then
                    tmpArray.SetValue(H4Xmt_1Index, TmpCreated, 0)
                    tmpArray.SetValue(UndoIndices, TmpCreated, 1)
                    TmpCreated = TmpCreated + 1
                End If
            Next
            For UndoIndices = 0 To 3
                If H4Xmt_2Now(UndoIndices) <> H4Xmt_2Val(UndoIndices) Then
                    tmpArray.SetValue(H4Xmt_2Index, TmpCreated, 0)
                    tmpArray.SetValue(UndoIndices, TmpCreated, 1)
                    TmpCreated = TmpCreated + 1
                End If
            Next

            '*** copy final portion into values array
            ArrayIndices = Array.CreateInstance(Type.GetType("System.Object"), TmpCreated, 2)
            For iFlag = 0 To TmpCreated - 1
                ArrayIndices.SetValue(tmpArray.getValue(iFlag, 0), iFlag, 0)
                ArrayIndices.SetValue(tmpArray.getValue(iFlag, 1), iFlag, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If
    End Sub

    ''' <summary>
    ''' OnValueChange follows each effective edit; OnHelpDescriptionChange carries hover text and ""
    ''' on leave; PassError reports caught exceptions tagged with the method name.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.ThinPath
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Me.grpindex
        End Get
    End Property
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property
    ''' <summary>
    ''' BothSides has no effect. The count is the number of changed H4 cells, 0 to 8, and 0 when not
    ''' edited.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function
    ''' <summary>
    ''' Number of entries in the newest undo batch, not the number of batches; 0 when the stack is
    ''' empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                Return UndoValuesCollection(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property
    ''' <summary>
    ''' Lists all eight editable cells, four per H4 transmit datapoint, as Int16 rows of (index + 1,
    ''' TDM position), whatever the edit state. The +1 matches the 1-based DatapointIndex that
    ''' SetValue subtracts. Example: H4Xmt_2Index = 10 fills rows 4 to 7 with (11,0), (11,1),
    ''' (11,2), (11,3).
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim dpCounter As Integer = 4 * 2 * 1

            Try
                Dim tmpArray As Array
                Dim ipwdatapoint, j As Integer

                tmpArray = Array.CreateInstance(System.Type.GetType("System.Int16"), dpCounter, 2)

                ipwdatapoint = 0
                For j = 0 To 3
                    tmpArray(ipwdatapoint, 0) = H4Xmt_1Index + 1
                    tmpArray(ipwdatapoint, 1) = j
                    ipwdatapoint = ipwdatapoint + 1
                Next

                For j = 0 To 3
                    tmpArray(ipwdatapoint, 0) = H4Xmt_2Index + 1
                    tmpArray(ipwdatapoint, 1) = j
                    ipwdatapoint = ipwdatapoint + 1
                Next

                Return tmpArray

            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns 0 for any input.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property
    ''' <summary>
    ''' Casts Obj to IUnit, takes the group at grpindex - 1, resolves every index by name and
    ''' fetches the datapoint objects. It then enables the control, clears the edit flag, and loads
    ''' Data when given. Any exception disables the control, and RefreshFromArray ignores data while
    ''' disabled, so nothing shows until a later Init succeeds.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim grp As IGroup
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            grp = unit.Groups()(grpindex - 1)

            StatusIndex = grp.DatapointIndexByName(nameStatus)
            BerPIndex = grp.DatapointIndexByName(nameBerP)
            CvPIndex = grp.DatapointIndexByName(nameCvP)
            FarBerPIndex = grp.DatapointIndexByName(nameFarBerP)
            FarCvPIndex = grp.DatapointIndexByName(nameFarCvP)
            E100ModeIndex = grp.DatapointIndexByName(nameE100Mode)
            Tdm1CfgIndex1 = grp.DatapointIndexByName(nameTdm1Cfg1)
            Tdm2CfgIndex1 = grp.DatapointIndexByName(nameTdm2Cfg1)
            Tdm3CfgIndex1 = grp.DatapointIndexByName(nameTdm3Cfg1)
            Tdm4CfgIndex1 = grp.DatapointIndexByName(nameTdm4Cfg1)
            NumSlotsIndex1 = grp.DatapointIndexByName(nameNumSlots1)
            TopologyIndex1 = grp.DatapointIndexByName(nameTopology1)
            H4Xmt_1Index = grp.DatapointIndexByName(nameH4Xmt_1)
            H4Rcv_1Index = grp.DatapointIndexByName(nameH4Rcv_1)
            F2Rcv_1Index = grp.DatapointIndexByName(nameF2Rcv_1)
            RcvH4_1Index = grp.DatapointIndexByName(nameRcvH4_1)
            Tdm1CfgIndex2 = grp.DatapointIndexByName(nameTdm1Cfg2)
            Tdm2CfgIndex2 = grp.DatapointIndexByName(nameTdm2Cfg2)
            Tdm3CfgIndex2 = grp.DatapointIndexByName(nameTdm3Cfg2)
            Tdm4CfgIndex2 = grp.DatapointIndexByName(nameTdm4Cfg2)
            NumSlotsIndex2 = grp.DatapointIndexByName(nameNumSlots2)
            TopologyIndex2 = grp.DatapointIndexByName(nameTopology2)
            H4Xmt_2Index = grp.DatapointIndexByName(nameH4Xmt_2)
            H4Rcv_2Index = grp.DatapointIndexByName(nameH4Rcv_2)
            F2Rcv_2Index = grp.DatapointIndexByName(nameF2Rcv_2)
            Z2Rcv_2Index = grp.DatapointIndexByName(nameZ2Rcv_2)

            dpStatus = grp.Datapoints(StatusIndex)
            dpBerP = grp.Datapoints(BerPIndex)
            dpCvP = grp.Datapoints(CvPIndex)
            dpFarBerP = grp.Datapoints(FarBerPIndex)
            dpFarCvP = grp.Datapoints(FarCvPIndex)
            dpH4Xmt_1 = grp.Datapoints(H4Xmt_1Index)
            dpH4Rcv_1 = grp.Datapoints(H4Rcv_1Index)
            dpH4Xmt_2 = grp.Datapoints(H4Xmt_2Index)
            dpH4Rcv_2 = grp.Datapoints(H4Rcv_2Index)
            dpZ2Rcv_2 = grp.Datapoints(Z2Rcv_2Index)

            ' The flag must be cleared before the refresh, because RefreshFromArray copies nothing
            ' while edited.
            m_IsEdited = False
            Me.Enabled = True
            If Data Is Nothing = False Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub
    ''' <summary>
    ''' Discards pending edits by copying the read-back values into the working H4 values, then
    ''' repaints. The undo stack is left untouched. When the flag is not set this does nothing, even
    ''' if the values differ.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer
            For i = 0 To 3
                H4Xmt_1Now(i) = H4Xmt_1Val(i)
                H4Xmt_2Now(i) = H4Xmt_2Val(i)
            Next i
            Redraw()
        End If
    End Sub
    ''' <summary>
    ''' Emits every changed H4 cell with its new value in ConfigIndices and ConfigValues. It also
    ''' pushes an undo batch with the previous read-back values for the same cells. Both outputs are
    ''' Nothing when not edited. The edit flag stays set until ConfigureDone reports the result.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            Dim myConfigCount As Short
            If m_IsEdited = False Then Exit Sub

            ' Both counts come from the same comparison, so the config and undo arrays have equal
            ' length and matching rows. Example: H4Xmt_1Now(2) = "x5" and H4Xmt_1Val(2) = "x3"
            ' give config row (H4Xmt_1Index, 2) with value "x5", and undo row (H4Xmt_1Index, 2)
            ' with value "x3".
            myConfigCount = GetConfigureCount()

            Dim myUndoCount As Short = GetUndoCount()

            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), myConfigCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), myConfigCount)

            Dim UndoIndices As Array = Array.CreateInstance(Type.GetType("System.Int16"), myUndoCount, 2)
            Dim UndoValues As Array = Array.CreateInstance(Type.GetType("System.Object"), myUndoCount)

            Dim TmpCreated As Integer = 0
            Dim i As Integer
            For i = 0 To 3
                If H4Xmt_1Now(i) <> H4Xmt_1Val(i) Then
                    ' The index written here is DatapointIndexByName's value without the +1 that
                    ' DatapointAndArrayIndices adds.
                    ConfigIndices(TmpCreated, 0) = H4Xmt_1Index
                    ConfigIndices(TmpCreated, 1) = i
                    ConfigValues(TmpCreated) = H4Xmt_1Now(i)
                    TmpCreated = TmpCreated + 1
                End If
            Next
            For i = 0 To 3
                If H4Xmt_2Now(i) <> H4Xmt_2Val(i) Then
                    ConfigIndices(TmpCreated, 0) = H4Xmt_2Index
                    ConfigIndices(TmpCreated, 1) = i
                    ConfigValues(TmpCreated) = H4Xmt_2Now(i)
                    TmpCreated = TmpCreated + 1
                End If
            Next

            '*** build the undo arrays
            TmpCreated = 0
            For i = 0 To 3
                If H4Xmt_1Val(i) <> H4Xmt_1Now(i) Then
                    UndoIndices(TmpCreated, 0) = H4Xmt_1Index
                    UndoIndices(TmpCreated, 1) = i
                    UndoValues(TmpCreated) = H4Xmt_1Val(i)
                    TmpCreated = TmpCreated + 1
                End If
            Next
            For i = 0 To 3
                If H4Xmt_2Val(i) <> H4Xmt_2Now(i) Then
                    UndoIndices(TmpCreated, 0) = H4Xmt_2Index
                    UndoIndices(TmpCreated, 1) = i
                    UndoValues(TmpCreated) = H4Xmt_2Val(i)
                    TmpCreated = TmpCreated + 1
                End If
            Next

            '*** record the values to write
            UndoValuesCollection.Add(UndoValues)
            ' Adding the indices right after the values keeps the two collections aligned, so
            ' position Count refers to the same batch in both.
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counts working H4 values that differ from their read-back values, set 1 then set 2, giving 0
    ''' to 8. It returns 0 without looking when the edit flag is clear.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        If m_IsEdited = False Then
            Return 0
        End If
        Dim myConfigCount As Short = 0
        Dim tmpCounter As Short = 0
        Dim LDh4Ind As Integer

        For LDh4Ind = 0 To 3
            If H4Xmt_1Now(LDh4Ind) <> H4Xmt_1Val(LDh4Ind) Then
                tmpCounter = tmpCounter + 1
            End If
        Next
        myConfigCount = myConfigCount + tmpCounter

        tmpCounter = 0
        For LDh4Ind = 0 To 3
            If H4Xmt_2Now(LDh4Ind) <> H4Xmt_2Val(LDh4Ind) Then
                tmpCounter = tmpCounter + 1
            End If
        Next
        myConfigCount = myConfigCount + tmpCounter

        Return myConfigCount
    End Function

    ''' <summary>
    ''' Counts the same eight comparisons as GetConfigureCount, so the undo batch is sized exactly
    ''' like the config batch.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If m_IsEdited = False Then
            Return 0
        End If
        Dim myUndoCount As Short = 0
        Dim TmpCounter As Short = 0
        Dim i As Integer

        For i = 0 To 3
            If H4Xmt_1Val(i) <> H4Xmt_1Now(i) Then
                TmpCounter = TmpCounter + 1
            End If
        Next
        myUndoCount = myUndoCount + TmpCounter

        TmpCounter = 0
        For i = 0 To 3
            If H4Xmt_2Val(i) <> H4Xmt_2Now(i) Then
                TmpCounter = TmpCounter + 1
            End If
        Next
        myUndoCount = myUndoCount + TmpCounter

        Return myUndoCount
    End Function
    ''' <summary>
    ''' Accepted clears the edit flag, so the next refresh reloads the working values from the
    ''' device; the undo batch is kept for Undo. Failed drops the batch Configure just pushed but
    ''' leaves the edit flag set, so Configure can run again or Cancel can revert. Any other result
    ''' changes nothing, and the call is ignored when not edited.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited = False Then Exit Sub

            If Result = ConfigureResult.Accepted Then
                m_IsEdited = False
            ElseIf Result = ConfigureResult.Failed Then
                If UndoValuesCollection.Count > 0 Then
                    UndoValuesCollection.Remove(UndoValuesCollection.Count)
                End If
                If UndoIndicesCollection.Count > 0 Then
                    UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ' ''' <summary>
    ' ''' This remove the latest configuration from the collection
    ' ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            ' Hands back the newest batch (pre-write values with matching index rows) and pops it;
            ' with an empty stack both outputs stay Nothing. Clearing the edit flag lets the next
            ' RefreshFromArray reload the working values from the device.
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub
    ''' <summary>
    ''' Ignored while disabled or edited. Each GroupData element, picked by datapoint index, must
    ''' itself be an array: 24 per-slot entries, or per-TDM entries of which the first four are
    ''' read. A cast or index failure is reported under the name UpdateArrays, and the arrays keep
    ''' whatever was copied before the failure.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try

            If Me.Enabled = True And m_IsEdited = False Then
                If GroupData Is Nothing Then
                    Exit Sub
                End If

                Dim TmpStatus As System.Array = CType(GroupData.GetValue(StatusIndex), System.Array)
                Dim TmpBerP As System.Array = CType(GroupData.GetValue(BerPIndex), System.Array)
                Dim TmpCvP As System.Array = CType(GroupData.GetValue(CvPIndex), System.Array)
                Dim TmpFarBerP As System.Array = CType(GroupData.GetValue(FarBerPIndex), System.Array)
                Dim TmpFarCvP As System.Array = CType(GroupData.GetValue(FarCvPIndex), System.Array)
                Dim TmpE100Mode As System.Array = CType(GroupData.GetValue(E100ModeIndex), System.Array)
                Dim TmpTdm1Cfg1 As System.Array = CType(GroupData.GetValue(Tdm1CfgIndex1), System.Array)
                Dim TmpTdm2Cfg1 As System.Array = CType(GroupData.GetValue(Tdm2CfgIndex1), System.Array)
                Dim TmpTdm3Cfg1 As System.Array = CType(GroupData.GetValue(Tdm3CfgIndex1), System.Array)
                Dim TmpTdm4Cfg1 As System.Array = CType(GroupData.GetValue(Tdm4CfgIndex1), System.Array)
                Dim TmpNumSlots1 As System.Array = CType(GroupData.GetValue(NumSlotsIndex1), System.Array)
                Dim TmpTopology1 As System.Array = CType(GroupData.GetValue(TopologyIndex1), System.Array)
                Dim TmpH4Xmt_1 As System.Array = CType(GroupData.GetValue(H4Xmt_1Index), System.Array)
                Dim TmpH4Rcv_1 As System.Array = CType(GroupData.GetValue(H4Rcv_1Index), System.Array)
                Dim TmpF2Rcv_1 As System.Array = CType(GroupData.GetValue(F2Rcv_1Index), System.Array)
                Dim TmpRcvH4_1 As System.Array = CType(GroupData.GetValue(RcvH4_1Index), System.Array)
                Dim TmpTdm1Cfg2 As System.Array = CType(GroupData.GetValue(Tdm1CfgIndex2), System.Array)
                Dim TmpTdm2Cfg2 As System.Array = CType(GroupData.GetValue(Tdm2CfgIndex2), System.Array)
                Dim TmpTdm3Cfg2 As System.Array = CType(GroupData.GetValue(Tdm3CfgIndex2), System.Array)
                Dim TmpTdm4Cfg2 As System.Array = CType(GroupData.GetValue(Tdm4CfgIndex2), System.Array)
                Dim TmpNumSlots2 As System.Array = CType(GroupData.GetValue(NumSlotsIndex2), System.Array)
                Dim TmpTopology2 As System.Array = CType(GroupData.GetValue(TopologyIndex2), System.Array)
                Dim TmpH4Xmt_2 As System.Array = CType(GroupData.GetValue(H4Xmt_2Index), System.Array)
                Dim TmpH4Rcv_2 As System.Array = CType(GroupData.GetValue(H4Rcv_2Index), System.Array)
                Dim TmpF2Rcv_2 As System.Array = CType(GroupData.GetValue(F2Rcv_2Index), System.Array)
                Dim TmpZ2Rcv_2 As System.Array = CType(GroupData.GetValue(Z2Rcv_2Index), System.Array)
                Dim Ipw As Integer

                For Ipw = 0 To 23
                    StatusVal(Ipw) = CType(TmpStatus(Ipw), String)
                    BerPVal(Ipw) = CType(TmpBerP(Ipw), String)
                    CvPVal(Ipw) = CType(TmpCvP(Ipw), Integer)
                    FarBerPVal(Ipw) = CType(TmpFarBerP(Ipw), String)
                    FarCvPVal(Ipw) = CType(TmpFarCvP(Ipw), String)
                    H4Rcv_1Val(Ipw) = CType(TmpH4Rcv_1(Ipw), Integer)
                    H4Rcv_2Val(Ipw) = CType(TmpH4Rcv_2(Ipw), Integer)
                    F2Rcv_1Val(Ipw) = CType(TmpF2Rcv_1(Ipw), Integer)
                    F2Rcv_2Val(Ipw) = CType(TmpF2Rcv_2(Ipw), Integer)
                    Z2Rcv_2Val(Ipw) = CType(TmpZ2Rcv_2(Ipw), Integer)
                    RcvH4_1Val(Ipw) = CType(TmpRcvH4_1(Ipw), Integer)
                Next Ipw

                ' The working H4 values are overwritten along with the read-back values, so after
                ' every refresh the two match and nothing counts as edited.
                For Ipw = 0 To 3
                    E100ModeVal(Ipw) = CType(TmpE100Mode(Ipw), Boolean)
                    H4Xmt_1Val(Ipw) = CType(TmpH4Xmt_1(Ipw), String)
                    H4Xmt_1Now(Ipw) = CType(TmpH4Xmt_1(Ipw), String)
                    H4Xmt_2Now(Ipw) = CType(TmpH4Xmt_2(Ipw), String)
                    TopologyVal1(Ipw) = CType(TmpTopology1(Ipw), String)
                    ' "unknown" counts as 24 slots. A pipe can never have more than 24 assigned
                    ' slots, so UpdateStsMap's budget check never turns that pipe's unused slots
                    ' into unavailable ones.
                    If TmpNumSlots1(Ipw) <> "unknown" Then
                        NumSlotsVal1(Ipw) = CType(TmpNumSlots1(Ipw), Integer)
                    Else
                        NumSlotsVal1(Ipw) = 24
                    End If
                    H4Xmt_2Val(Ipw) = CType(TmpH4Xmt_2(Ipw), String)
                    TopologyVal2(Ipw) = CType(TmpTopology2(Ipw), String)
                    If TmpNumSlots2(Ipw) <> "unknown" Then
                        NumSlotsVal2(Ipw) = CType(TmpNumSlots2(Ipw), Integer)
                    Else
                        NumSlotsVal2(Ipw) = 24
                    End If
                Next Ipw

                For Ipw = 0 To 23
                    Tdm1CfgVal1(Ipw) = CType(TmpTdm1Cfg1(Ipw), String)
                    Tdm2CfgVal1(Ipw) = CType(TmpTdm2Cfg1(Ipw), String)
                    Tdm3CfgVal1(Ipw) = CType(TmpTdm3Cfg1(Ipw), String)
                    Tdm4CfgVal1(Ipw) = CType(TmpTdm4Cfg1(Ipw), String)
                    Tdm1CfgVal2(Ipw) = CType(TmpTdm1Cfg2(Ipw), String)
                    Tdm2CfgVal2(Ipw) = CType(TmpTdm2Cfg2(Ipw), String)
                    Tdm3CfgVal2(Ipw) = CType(TmpTdm3Cfg2(Ipw), String)
                    Tdm4CfgVal2(Ipw) = CType(TmpTdm4Cfg2(Ipw), String)
                Next Ipw

                ' Order matters: SetShow needs the freshly copied topology values, and Redraw
                ' needs both the rebuilt StsMap and ShowData.
                UpdateStsMap()
                SetShow()
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' For each pipe 0 to 3 and each slot 0 to 23, a slot assigned to this pipe maps to itself, a
    ''' slot assigned only to another pipe becomes -2, and a slot assigned to none becomes -1. Each
    ''' pipe's assigned slots are counted for the budget check below. Assignment text is read from
    ''' whichever set getTdmCfg selects.
    ''' </summary>
    Private Sub UpdateStsMap()
        Dim tdm As Integer
        Dim tdmNumSlot(3) As Integer
        For tdm = 0 To 3
            tdmNumSlot(tdm) = 0
            For i As Integer = 0 To 23
                Select Case tdm
                    Case 0
                        If getTdmCfg(0, i) = "Assigned" Then
                            StsMap(tdm, i) = i
                            tdmNumSlot(tdm) += 1
                        ElseIf getTdmCfg(1, i) = "Assigned" Or getTdmCfg(2, i) = "Assigned" Or getTdmCfg(3, i) = "Assigned" Then
                            StsMap(tdm, i) = -2 'unavailable
                        Else
                            StsMap(tdm, i) = -1 'unused
                        End If
                    Case 1
                        If getTdmCfg(1, i) = "Assigned" Then
                            StsMap(tdm, i) = i
                            tdmNumSlot(tdm) += 1
                        ElseIf getTdmCfg(0, i) = "Assigned" Or getTdmCfg(2, i) = "Assigned" Or getTdmCfg(3, i) = "Assigned" Then
                            StsMap(tdm, i) = -2
                        Else
                            StsMap(tdm, i) = -1
                        End If
                    Case 2
                        If getTdmCfg(2, i) = "Assigned" Then
                            StsMap(tdm, i) = i
                            tdmNumSlot(tdm) += 1
                        ElseIf getTdmCfg(0, i) = "Assigned" Or getTdmCfg(1, i) = "Assigned" Or getTdmCfg(3, i) = "Assigned" Then
                            StsMap(tdm, i) = -2
                        Else
                            StsMap(tdm, i) = -1
                        End If
                    Case 3
                        If getTdmCfg(3, i) = "Assigned" Then
                            StsMap(tdm, i) = i
                            tdmNumSlot(tdm) += 1
                        ElseIf getTdmCfg(0, i) = "Assigned" Or getTdmCfg(1, i) = "Assigned" Or getTdmCfg(2, i) = "Assigned" Then
                            StsMap(tdm, i) = -2
                        Else
                            StsMap(tdm, i) = -1
                        End If
                End Select
            Next
            ' The budget is exceeded only when the assigned count is strictly greater than
            ' getNumSlots. Example: a pipe with slots 0, 1 and 2 assigned and NumSlots 2 has 3 >
            ' 2, so its -1 slots become -2 and show as unavailable. With NumSlots 3 they stay -1
            ' and show "-".
            For i As Integer = 0 To 23
                If tdmNumSlot(tdm) > getNumSlots(tdm) Then
                    If StsMap(tdm, i) = -1 Then
                        StsMap(tdm, i) = -2
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Ring and Linear show data on every panel. Linear-L shows it only on the control named
    ''' "ValrevexGbeLineL", Linear-R only on "ValrevexGbeLineR", and "Off" hides it. Any other
    ''' topology, including "", leaves ShowData as it was.
    ''' </summary>
    Public Sub SetShow()
        Dim myTopology As String, myTestName As String
        ' getTopology depends on the selected TDM and the active set. RefreshFromArray calls this
        ' after copying the topology values; property setters do not.
        myTopology = getTopology()
        myTestName = Me.Name
        Select Case myTopology
            Case "Off"
                ShowData = False
            Case "Ring"
                ShowData = True
            Case "Linear"
                ShowData = True
            Case "Linear-L"
                If myTestName = "ValrevexGbeLineL" Then
                    ShowData = True
                Else
                    ShowData = False
                End If
            Case "Linear-R"
                If myTestName = "ValrevexGbeLineR" Then
                    ShowData = True
                Else
                    ShowData = False
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Chooses TopologyVal1 or TopologyVal2 with the same set test used elsewhere, and returns the
    ''' entry for m_SelectedTdm when it lies in the array bounds 0 to 4; otherwise it returns "".
    ''' Example: UnitOption 1 with FirmwareVersion 40 fails the "&lt; 32" test, so set 2 is read.
    ''' Null or index exceptions are swallowed and also yield "".
    ''' </summary>
    Private Function getTopology() As String
        Try
            Dim topologyArray() As String
            topologyArray = CType(IIf(m_UnitOption < 2 AndAlso m_FirmwareVersion < 32, TopologyVal1, TopologyVal2), String())
            Select Case m_SelectedTdm
                Case topologyArray.GetLowerBound(0) To topologyArray.GetUpperBound(0)
                    Return topologyArray(m_SelectedTdm)
            End Select
        Catch ex1 As NullReferenceException
        Catch ex2 As IndexOutOfRangeException

        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Slot budget for a pipe from the active set. Tdm must be 0 to 4, or the array read throws.
    ''' </summary>
    Private Function getNumSlots(ByVal Tdm As Integer) As Integer
        Select Case True
            Case m_UnitOption < 2 AndAlso m_FirmwareVersion < 32
                Return NumSlotsVal1(Tdm)
            Case Else
                Return NumSlotsVal2(Tdm)
        End Select
    End Function
    ''' <summary>
    ''' Assignment text for one pipe and slot from the active set, with slot 0 to 23. For a pipe
    ''' number outside 0 to 3 the -1 comes back as the string "-1", which never equals "Assigned".
    ''' </summary>
    Private Function getTdmCfg(ByVal TdmNum As Integer, ByVal slot As Integer) As String
        Select Case TdmNum
            Case 0
                If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                    Return Tdm1CfgVal1(slot)
                Else
                    Return Tdm1CfgVal2(slot)
                End If
            Case 1
                If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                    Return Tdm2CfgVal1(slot)
                Else
                    Return Tdm2CfgVal2(slot)
                End If
            Case 2
                If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                    Return Tdm3CfgVal1(slot)
                Else
                    Return Tdm3CfgVal2(slot)
                End If
            Case 3
                If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                    Return Tdm4CfgVal1(slot)
                Else
                    Return Tdm4CfgVal2(slot)
                End If
            Case Else
                Return -1
        End Select
  
    End Function
    ''' <summary>
    ''' DatapointIndex is 1-based, as DatapointAndArrayIndices reports it. Only the two H4 transmit
    ''' datapoints are accepted, and ArrayIndex selects the TDM position; other indices are ignored.
    ''' An unchanged value does nothing; otherwise the working value is updated, the grid repainted,
    ''' the edit flag set and OnValueChange raised. The flag is not cleared when a value is set back
    ''' to its read-back.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try

            Select Case DatapointIndex - 1 'real-time index is 1 based
                Case H4Xmt_1Index
                    If H4Xmt_1Now(ArrayIndex) <> Value Then
                        H4Xmt_1Now(ArrayIndex) = CType(Value, String)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case H4Xmt_2Index
                    If H4Xmt_2Now(ArrayIndex) <> Value Then
                        H4Xmt_2Now(ArrayIndex) = CType(Value, String)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the read-back data without repainting. The H4 read-back entries become "0" because
    ''' the string arrays take the integer 0, and FarCvPVal likewise gets "0". Working H4 values and
    ''' the edit flag are left alone. Only the first pipe's assignment arrays are cleared, so pipes
    ''' 2 to 4 keep their values.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i As Integer
            For i = 0 To 23
                StatusVal(i) = ""
                BerPVal(i) = ""
                CvPVal(i) = 0
                FarBerPVal(i) = ""
                FarCvPVal(i) = 0
                Tdm1CfgVal1(i) = ""
                H4Rcv_1Val(i) = 0
                F2Rcv_1Val(i) = 0
                RcvH4_1Val(i) = 0
                Tdm1CfgVal2(i) = ""
                H4Rcv_2Val(i) = 0
                F2Rcv_2Val(i) = 0
                Z2Rcv_2Val(i) = 0
            Next
            For i = 0 To 3
                H4Xmt_1Val(i) = 0
                NumSlotsVal1(i) = 0
                TopologyVal1(i) = ""
                H4Xmt_2Val(i) = 0
                NumSlotsVal2(i) = 0
                TopologyVal2(i) = ""

            Next i
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub
    ''' <summary>
    ''' Same clearing as Reset, except that the working H4 values become "" while the read-back H4
    ''' values are kept. After the next repaint the H4 transmit column shows "-".
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim i As Integer
            For i = 0 To 23
                StatusVal(i) = ""
                BerPVal(i) = ""
                CvPVal(i) = 0
                FarBerPVal(i) = ""
                FarCvPVal(i) = 0
                Tdm1CfgVal1(i) = ""
                H4Rcv_1Val(i) = 0
                F2Rcv_1Val(i) = 0
                RcvH4_1Val(i) = 0
                Tdm1CfgVal2(i) = ""
                H4Rcv_2Val(i) = 0
                F2Rcv_2Val(i) = 0
                Z2Rcv_2Val(i) = 0
            Next
            For i = 0 To 3
                H4Xmt_1Now(i) = ""
                NumSlotsVal1(i) = 0
                TopologyVal1(i) = ""
                H4Xmt_2Now(i) = ""
                NumSlotsVal2(i) = 0
                TopologyVal2(i) = ""
            Next i
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Repaints every grid label from the stored arrays. The early exit covers the state before the
    ''' first refresh, when the topology entries are still Nothing. For each cell the column comes
    ''' from TabIndex \ 24 and the row from TabIndex Mod 24. Topology "Off" blanks the whole grid.
    ''' Otherwise an unavailable slot (-2) is blank, an unused slot (-1) shows "-", and a mapped
    ''' slot shows the reading for its column.
    ''' </summary>
    Private Sub Redraw()
        Try
            If TopologyVal2(m_SelectedTdm) Is Nothing Then Exit Sub
            For Each LDControl As Control In Me.Controls
                Dim myTabIdx As Integer = LDControl.TabIndex
                ' Only the constructor's grid labels, TabIndex 0 to 239, are painted here.
                If myTabIdx < 240 Then
                    Dim dpIdx As Integer = myTabIdx \ 24
                    Dim slotIdx As Integer = myTabIdx Mod 24

                    ' For a mapped slot this equals slotIdx and serves as the index into the
                    ' per-slot arrays; -1 and -2 pick the empty cases below.
                    Dim mySts As Integer = StsMap(m_SelectedTdm, slotIdx)
                    Dim lb As Label = CType(LDControl, Label)
                    Select Case getTopology()
                        Case "Off"
                            lb.Text = ""
                            lb.Tag = "Port Disabled"
                            lb.ForeColor = Color.Black
                            lb.BackColor = SystemColors.Control
                        Case Else
                            If mySts = -2 Then
                                lb.Text = ""
                                lb.Tag = "Slot unavailable"
                                lb.ForeColor = Color.Black
                                lb.BackColor = SystemColors.Control
                            ElseIf mySts = -1 Then
                                lb.Text = "-"
                                lb.Tag = "Slot unused"
                                lb.ForeColor = Color.Black
                                lb.BackColor = SystemColors.Control
                            Else
                                Select Case dpIdx
                                    ' With a non-empty allowed-value list, a Status text at
                                    ' positions 0 to 2 of that list marks the slot not OK, which
                                    ' turns columns 1 to 9 of that row into "-". The Status labels
                                    ' were added first in the constructor, so each row's StsOk is
                                    ' refreshed before the later columns read it in the same pass.
                                    Case 0 'Status
                                        If ShowData Then
                                            lb.Text = StatusVal(mySts)
                                            If dpStatus.AllowedValues.Length > 0 Then
                                                If dpStatus.AllowedValueIndex(lb.Text) < 3 Then
                                                    StsOk(mySts) = False
                                                Else
                                                    StsOk(mySts) = True
                                                End If
                                            Else
                                                ' Fallback when no allowed values are defined: "AIS"
                                                ' marks the slot not OK. "CLOCK FAIL" and "CBW RATE"
                                                ' leave StsOk as it was (False until set). Any other
                                                ' text marks it OK.
                                                Select Case lb.Text.ToUpper
                                                    Case "CLOCK FAIL", "CBW RATE"
                                                    Case "AIS"
                                                        StsOk(mySts) = False
                                                    Case Else
                                                        StsOk(mySts) = True
                                                End Select
                                            End If
                                            If dpStatus Is Nothing Then
                                                lb.Tag = ""
                                            Else
                                                lb.Tag = dpStatus.Description
                                            End If
                                            setFieldBackColor(lb, dpStatus)
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                            lb.BackColor = SystemColors.Control
                                        End If
                                    ' Receive TDM column. For set 2, bit 3 (&H8) of the Z2 byte
                                    ' means bits 4 and 5 carry the far-end pipe. Example: Z2 =
                                    ' &H2C gives &H2C And &H30 = &H20, divided by &H10 is 2, plus
                                    ' 1 is pipe 3, painted red unless pipe 3 is selected. With bit
                                    ' 3 clear the slot shows "E100".
                                    Case 1 'Rcv STS Ref (TDM#)
                                        If StsOk(mySts) And ShowData Then
                                            If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                                                If Not dpZ2Rcv_2 Is Nothing Then
                                                    If ((Z2Rcv_2Val(mySts) And &H8)) = 8 Then
                                                        Dim myTmp As Integer = CInt((Z2Rcv_2Val(mySts) And &H30) / &H10 + 1)
                                                        lb.Text = myTmp.ToString()
                                                        lb.Tag = "Number of the TDM pipe at the far end that is carrying this SPE slot"
                                                        If myTmp = (m_SelectedTdm + 1) Then
                                                            lb.ForeColor = SystemColors.ControlText
                                                        Else
                                                            lb.ForeColor = Color.Red
                                                        End If
                                                    Else
                                                        lb.Text = "E100"
                                                        lb.Tag = "The STS-1 in this SPE slot originates from an Ether-100 unit"
                                                    End If
                                                Else
                                                    lb.Text = "-"
                                                    lb.Tag = ""
                                                    lb.ForeColor = SystemColors.ControlText
                                                End If
                                            Else
                                                If Not dpH4Rcv_1 Is Nothing Then
                                                    If m_TdmMode(m_SelectedTdm) = False Or True Then
                                                        ' Set 1 reads the pipe number from bits 4 and 5 of
                                                        ' the received H4 byte. Example: &H1A And &H30 =
                                                        ' &H10, \ &H10 = 1, plus 1 = pipe 2.
                                                        Dim myTmp As Integer = CInt((H4Rcv_1Val(mySts) And &H30) \ &H10) + 1
                                                        lb.Text = myTmp.ToString()
                                                        lb.Tag = "Number of the TDM pipe at the far end that is carrying this SPE slot"
                                                        If myTmp = (m_SelectedTdm + 1) Then
                                                            lb.ForeColor = SystemColors.ControlText
                                                        Else
                                                            lb.ForeColor = Color.Red
                                                        End If
                                                    Else
                                                        lb.Text = "E100"
                                                        lb.Tag = "The STS-1 in this SPE slot originates from an Ether-100 unit"
                                                    End If
                                                Else
                                                    lb.Text = "-"
                                                    lb.Tag = ""
                                                    lb.ForeColor = SystemColors.ControlText
                                                End If
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                            lb.ForeColor = SystemColors.ControlText
                                        End If
                                    ' Slots-used column. Bit 7 of Z2 adds 16 (&H80 / &H8) to the
                                    ' upper nibble of F2. Example: Z2 = &H80 and F2 = &H30 give 16
                                    ' + 3 = 19. The value is red when it differs from the selected
                                    ' pipe's getNumSlots; the Tag names the pipe decoded from bits
                                    ' 4 and 5.
                                    Case 2 'Rcv Slots Used
                                        If StsOk(mySts) And ShowData Then
                                            If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                                                Dim mySlot As Integer = CInt((Z2Rcv_2Val(mySts) And &H80) / &H8)
                                                mySlot = mySlot + (F2Rcv_2Val(mySts) And &HF0) \ &H10
                                                Dim myTmp As Integer = CInt((Z2Rcv_2Val(mySts) And &H30) / &H10 + 1)
                                                lb.Text = mySlot.ToString()
                                                lb.Tag = "Total number of SPE path slots used by the far end for TDM pipe #" & myTmp
                                                If mySlot = getNumSlots(m_SelectedTdm) Then
                                                    lb.ForeColor = SystemColors.ControlText
                                                Else
                                                    lb.ForeColor = Color.Red
                                                End If
                                            Else
                                                ' Set 1 uses the same layout, with the received H4
                                                ' byte in place of Z2.
                                                Dim mySlot As Integer = (H4Rcv_1Val(mySts) And &H80) \ &H8
                                                mySlot = mySlot + (F2Rcv_1Val(mySts) And &HF0) \ &H10
                                                Dim myTmp As Integer = CInt((H4Rcv_1Val(mySts) And &H30) \ &H10) + 1
                                                lb.Text = mySlot.ToString()
                                                lb.Tag = "Total number of SPE path slots used by the far end for TDM pipe #" & myTmp
                                                If mySlot = getNumSlots(m_SelectedTdm) Then
                                                    lb.ForeColor = SystemColors.ControlText
                                                Else
                                                    lb.ForeColor = Color.Red
                                                End If

                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                            lb.ForeColor = SystemColors.ControlText
                                        End If
                                    ' Path ID column. Bit 6 of Z2 adds 16 (&H40 / &H4) to the low
                                    ' nibble of F2. Example: Z2 = &H40 and F2 = &H05 give 21.
                                    ' setF2Color then checks it against the slot's position within
                                    ' the pipe.
                                    Case 3
                                        If StsOk(mySts) And ShowData Then
                                            If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                                                Dim myTmp As Integer = CInt((Z2Rcv_2Val(mySts) And &H40) / &H4)
                                                myTmp = myTmp + (F2Rcv_2Val(mySts) And &HF)
                                                lb.Text = myTmp.ToString()
                                                lb.Tag = ("Path ID received from far end for SPE slot #" + (mySts + 1).ToString())
                                                setF2Color(lb, CStr(myTmp), mySts)
                                            Else
                                                Dim myTmp As Integer = (H4Rcv_1Val(mySts) And &H40) \ &H4
                                                myTmp = myTmp + (F2Rcv_1Val(mySts) And &HF)
                                                lb.Text = myTmp.ToString()
                                                lb.Tag = "Path ID received from far end for SPE slot #" + (mySts + 1).ToString()
                                                setF2Color(lb, CStr(myTmp), mySts)
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                            lb.ForeColor = SystemColors.ControlText
                                        End If

                                    ' Received H4 byte in two-digit hex: 10 shows as "0A", 200 as
                                    ' "C8".
                                    Case 4 'RCV H4
                                        If StsOk(mySts) And ShowData Then
                                            If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                                                If H4Rcv_2Val(mySts) > 15 Then
                                                    lb.Text = Hex(H4Rcv_2Val(mySts))
                                                Else
                                                    lb.Text = "0" + Hex(H4Rcv_2Val(mySts))
                                                End If
                                                If Not dpH4Rcv_2 Is Nothing Then
                                                    lb.Tag = dpH4Rcv_2.Description
                                                Else
                                                    lb.Tag = ""
                                                End If
                                            Else
                                                If H4Rcv_1Val(mySts) > 15 Then
                                                    lb.Text = Hex(H4Rcv_1Val(mySts))
                                                Else
                                                    lb.Text = "0" + Hex(H4Rcv_1Val(mySts))
                                                End If
                                                If Not dpH4Rcv_1 Is Nothing Then
                                                    lb.Tag = dpH4Rcv_1.Description
                                                Else
                                                    lb.Tag = ""
                                                End If
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                        End If

                                    ' H4 transmit column. The working value is indexed by the
                                    ' selected pipe, not by slot, so every mapped row shows the
                                    ' same byte. For set 2 the first character is the test digit d
                                    ' and the shown byte is 16 * d + 15. Example: "3X" gives 63,
                                    ' shown as "3F". Wheat marks a pending edit.
                                    Case 5 'xmt h4
                                        If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                                            If Not H4Xmt_2Now(m_SelectedTdm) Is Nothing And StsOk(mySts) And ShowData Then
                                                If H4Xmt_2Now(m_SelectedTdm) <> "" Then
                                                    Dim mySub As String = H4Xmt_2Now(m_SelectedTdm).Substring(0, 1)
                                                    Dim myNewH4 As Integer = 16 * (CType(("&H" & mySub), Integer)) + 15
                                                    If myNewH4 < 16 Then
                                                        lb.Text = "0" + Hex(myNewH4)
                                                    Else
                                                        lb.Text = Hex(myNewH4)
                                                    End If
                                                    If dpH4Xmt_2 Is Nothing Then
                                                        lb.Tag = ""
                                                    Else
                                                        lb.Tag = "POH H4 Test byte transmitted in this slot to "
                                                        ' Group 5 is described as sending to the left port;
                                                        ' any other group to the right port.
                                                        If (grpindex = 5) Then
                                                            lb.Tag += "left line port."
                                                        Else
                                                            lb.Tag += "right line port."
                                                        End If
                                                        lb.Tag += " Most significant digit indicates user-configured test digit (0 - F)."
                                                    End If
                                                    If H4Xmt_2Now(m_SelectedTdm) <> H4Xmt_2Val(m_SelectedTdm) Then
                                                        lb.BackColor = Color.Wheat
                                                    Else
                                                        lb.BackColor = SystemColors.Window
                                                    End If
                                                Else
                                                    lb.Text = "-"
                                                    lb.Tag = ""
                                                End If
                                            Else
                                                lb.Text = "-"
                                                lb.Tag = ""
                                            End If
                                        Else
                                            ' For set 1 the last character is the test digit d,
                                            ' and the high digit is the selected pipe. Example:
                                            ' "x7" on pipe 2 gives 7 + 32 = 39, shown as "27";
                                            ' "x5" on pipe 0 gives 5, shown as "05".
                                            If Not H4Xmt_1Now(m_SelectedTdm) Is Nothing And StsOk(mySts) And ShowData Then
                                                If H4Xmt_1Now(m_SelectedTdm) <> "" Then
                                                    Dim mySub As String
                                                    mySub = H4Xmt_1Now(m_SelectedTdm).Chars(H4Xmt_1Now(m_SelectedTdm).Length - 1)
                                                    Dim myNewH4 As Integer = CType(("&H" + mySub), Integer)
                                                    myNewH4 = myNewH4 + (16 * m_SelectedTdm)
                                                    If myNewH4 < 16 Then
                                                        lb.Text = "0" + Hex(myNewH4)
                                                    Else
                                                        lb.Text = Hex(myNewH4)
                                                    End If
                                                    If dpH4Xmt_1 Is Nothing Then
                                                        lb.Tag = ""
                                                    Else
                                                        lb.Tag = "POH H4 Test byte transmitted in this slot to "
                                                        If (grpindex = 5) Then
                                                            lb.Tag += "left line port."
                                                        Else
                                                            lb.Tag += "right line port."
                                                        End If
                                                        lb.Tag += " Least significant digit indicates user-configured test digit (0 - F)."
                                                        lb.Tag += " Most significant digit is used to carry the TDM pipe # carrying this slot, bit 4 of the # of slots"
                                                        lb.Tag += " used in this TDM pipe and bit 4 of the slot # (0 - 23)."
                                                    End If
                                                    If H4Xmt_1Now(m_SelectedTdm) <> H4Xmt_1Val(m_SelectedTdm) Then
                                                        lb.BackColor = Color.Wheat
                                                    Else
                                                        lb.BackColor = SystemColors.Window
                                                    End If
                                                Else
                                                    lb.Text = "-"
                                                    lb.Tag = ""
                                                End If
                                            Else
                                                lb.Text = "-"
                                                lb.Tag = ""
                                            End If
                                        End If
                                    ' Columns 6 to 9 show stored readings directly and use the
                                    ' datapoint description as help; they are blanked to "-" when
                                    ' the slot is not OK or ShowData is off.
                                    Case 6 'BER
                                        If StsOk(mySts) And ShowData Then
                                            lb.Text = BerPVal(mySts)
                                            If dpBerP Is Nothing Then
                                                lb.Tag = ""
                                            Else
                                                lb.Tag = dpBerP.Description
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                        End If
                                    Case 7 'CV
                                        If StsOk(mySts) And ShowData Then
                                            ' The integer count converts to its decimal text on
                                            ' assignment.
                                            lb.Text = CvPVal(mySts)
                                            If dpCvP Is Nothing Then
                                                lb.Tag = ""
                                            Else
                                                lb.Tag = dpCvP.Description
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                        End If
                                    Case 8 'far ber
                                        If StsOk(mySts) And ShowData Then
                                            lb.Text = FarBerPVal(mySts)
                                            If dpFarBerP Is Nothing Then
                                                lb.Tag = ""
                                            Else
                                                lb.Tag = dpFarBerP.Description
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                        End If
                                    Case 9 'far cv
                                        If StsOk(mySts) And ShowData Then
                                            lb.Text = FarCvPVal(mySts)
                                            If dpFarCvP Is Nothing Then
                                                lb.Tag = ""
                                            Else
                                                lb.Tag = dpFarCvP.Description
                                            End If
                                        Else
                                            lb.Text = "-"
                                            lb.Tag = ""
                                        End If
                                End Select
                            End If
                    End Select
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' The expected path ID is the slot's 1-based position among the selected pipe's mapped slots,
    ''' counted up to and including this slot. Example: with slots 2, 5 and 7 mapped, slot 5 counts
    ''' 2, so a received "2" shows normally and anything else in red. The comparison is made on the
    ''' text form.
    ''' </summary>
    Private Sub setF2Color(ByVal myLabel As Label, ByVal F2Val As String, ByVal slot As Integer)
        Dim slotCount As Integer = 0
        Dim i As Integer
        For i = 0 To slot
            If StsMap(m_SelectedTdm, i) > -1 Then
                slotCount = slotCount + 1
            End If
        Next i
        If F2Val = slotCount.ToString Then
            myLabel.ForeColor = SystemColors.ControlText
        Else
            myLabel.ForeColor = Color.Red
        End If
    End Sub


    ''' <summary>
    ''' Colours a cell from the datapoint's status for its text. An empty text or a missing
    ''' datapoint gives the neutral system colour. A status not listed here leaves the colours
    ''' unchanged.
    ''' </summary>
    Private Sub setFieldBackColor(ByVal myLabel As Label, ByVal myDp As IDatapoint)
        If myDp Is Nothing OrElse myLabel.Text = "" Then
            myLabel.BackColor = SystemColors.Control
            myLabel.ForeColor = Color.Black
        Else
            Select Case myDp.ValueStatus(myLabel.Text)
                Case DatapointValueStatus.Ok
                    myLabel.BackColor = Color.Lime
                    myLabel.ForeColor = Color.Black
                Case DatapointValueStatus.Alarm
                    myLabel.BackColor = Color.Red
                    myLabel.ForeColor = Color.Yellow
                Case DatapointValueStatus.Warning
                    myLabel.BackColor = Color.Orange
                    myLabel.ForeColor = Color.Black
                Case DatapointValueStatus.Notice
                    myLabel.BackColor = Color.Yellow
                    myLabel.ForeColor = Color.Black
                Case DatapointValueStatus.Status
                    myLabel.BackColor = Color.LightSkyBlue
                    myLabel.ForeColor = Color.Black
                Case DatapointValueStatus.Locked
                    myLabel.BackColor = Color.Cornsilk
                    myLabel.ForeColor = Color.Red
                Case DatapointValueStatus.None
                    myLabel.BackColor = SystemColors.Control
                    myLabel.ForeColor = Color.Black

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Updates the two header texts for the current fibre format. The SPE/TU-3 wording comes from
    ''' GetSPETermenology, the same source the help texts use.
    ''' </summary>
    Private Sub UpdateLabels()
        If m_FibreFormatSDH Then
            lblRcvPaths.Text = "Rcv VC-3 Paths"
        Else
            lblRcvPaths.Text = "Rcv STS-1 Paths"
        End If

        SpeSlot.Text = GetSPETermenology()
    End Sub

    ''' <summary>
    ''' Steps the selected pipe's test digit on each mouse press: any button other than right adds
    ''' 1, wrapping 14 to 0; right subtracts 1, wrapping 0 to 14; so the button never produces F.
    ''' Set 2 keeps the digit first ("dX") and set 1 keeps it last ("xd"), matching where Redraw
    ''' reads it. Example: "x3" becomes "x4", and "EX" becomes "0X". An empty or missing working
    ''' value throws and is reported through PassError.
    ''' </summary>
    Private Sub cmdIncH4_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdIncH4.MouseDown
        Try
            Dim mySub As String = String.Empty
            Dim MyNewH4 As Integer = 0
            If m_UnitOption > 1 Or m_FirmwareVersion >= 32 Then
                mySub = H4Xmt_2Now(m_SelectedTdm).Chars(0)
                MyNewH4 = ("&H" + mySub)
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    'right button has been clicked -> decrement number
                    If MyNewH4 = 0 Then
                        MyNewH4 = 14
                    Else
                        MyNewH4 = MyNewH4 - 1
                    End If
                Else
                    If MyNewH4 < 14 Then
                        MyNewH4 = MyNewH4 + 1
                    Else
                        MyNewH4 = 0
                    End If
                End If
                H4Xmt_2Now(m_SelectedTdm) = Hex(MyNewH4) + "X"
            Else
                mySub = H4Xmt_1Now(m_SelectedTdm).Chars(H4Xmt_1Now(m_SelectedTdm).Length - 1)
                MyNewH4 = ("&H" + mySub)
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    'right button has been clicked -> decrement number
                    If MyNewH4 = 0 Then
                        MyNewH4 = 14
                    Else
                        MyNewH4 = MyNewH4 - 1
                    End If
                Else
                    If MyNewH4 < 14 Then
                        MyNewH4 = MyNewH4 + 1
                    Else
                        MyNewH4 = 0
                    End If
                End If
                H4Xmt_1Now(m_SelectedTdm) = "x" + Hex(MyNewH4)
            End If
            Redraw()
            ' checkForConfig clears the flag when nothing differs, so stepping back to the
            ' original digit leaves the control unedited.
            m_IsEdited = checkForConfig()
            ' OnValueChange is raised only while an edit remains, so stepping back to the
            ' read-back digit sends no change notification.
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".H4Xmt_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when any working H4 value differs from its read-back value. Otherwise it
    ''' returns False, so reverting every edit clears the flag. Any exception yields False.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            For i As Integer = 0 To 3
                If H4Xmt_1Now(i) <> H4Xmt_1Val(i) Then Return True
            Next i
            For i As Integer = 0 To 3
                If H4Xmt_2Now(i) <> H4Xmt_2Val(i) Then Return True
            Next i
            Return False
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Publishes the cell's current Tag, which Redraw keeps in step with the cell's state, as hover
    ''' help.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim LBTemp As Label = CType(sender, Label)
        Dim MyDescription As String = CStr(LBTemp.Tag)
        RaiseEvent OnHelpDescriptionChange(MyDescription)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    ''' <summary>
    ''' Slot wording shared by the header and help texts: "TU-3" for SDH, "SPE" otherwise.
    ''' </summary>
    Private Function GetSPETermenology() As String
        If m_FibreFormatSDH Then
            Return "TU-3"
        End If

        Return "SPE"
    End Function

    ''' <summary>
    ''' Column headers with a datapoint behind them use that datapoint's description; the path
    ''' columns get composed text in the current SPE or TU-3 wording. The final Else covers
    ''' lblFarCv. The descriptions come from datapoints fetched in Init.
    ''' </summary>
    Private Sub TitleEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlotStatus.MouseEnter, lblPathTotal.MouseEnter, lblPathId.MouseEnter, lblRcvH4.MouseEnter, cmdIncH4.MouseEnter, lblLocBer.MouseEnter, lblLocCv.MouseEnter, lblFarBer.MouseEnter, lblFarCv.MouseEnter
        If sender Is Nothing Then Exit Sub
        Dim MyDescription As String
        If sender Is lblSlotStatus Then
            MyDescription = dpStatus.Description
        ElseIf sender Is lblRcvTdm Then
            MyDescription = $"Number of the TDM pipe at the far end that is carrying this {GetSPETermenology()} slot"
        ElseIf sender Is lblPathTotal Then
            MyDescription = $"Total number of {GetSPETermenology()} path slots used by the far end for selected TDM pipe"
        ElseIf sender Is lblPathId Then
            MyDescription = $"Path ID received from far end for selected {GetSPETermenology()} slot"
        ElseIf sender Is lblRcvH4 Then
            MyDescription = dpH4Rcv_1.Description
        ElseIf sender Is cmdIncH4 Then
            MyDescription = "Click to increment lower 4 bits of H4 byte to send to far end"
        ElseIf sender Is lblLocBer Then
            MyDescription = dpBerP.Description
        ElseIf sender Is lblLocCv Then
            MyDescription = dpCvP.Description
        ElseIf sender Is lblFarBer Then
            MyDescription = dpFarBerP.Description
        Else
            MyDescription = dpFarCvP.Description
        End If
        RaiseEvent OnHelpDescriptionChange(MyDescription)
    End Sub

    ''' <summary>
    ''' Clears the help text when the pointer leaves any header.
    ''' </summary>
    Private Sub TitleLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlotStatus.MouseLeave, lblPathTotal.MouseLeave, lblPathId.MouseLeave, lblRcvH4.MouseLeave, cmdIncH4.MouseLeave, lblLocBer.MouseLeave, lblLocCv.MouseLeave, lblFarBer.MouseLeave, lblFarCv.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Builds help text from the slot label's own caption.
    ''' </summary>
    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlot1.MouseEnter, lblSlot2.MouseEnter, lblSlot3.MouseEnter, lblSlot4.MouseEnter, lblSlot5.MouseEnter, lblSlot6.MouseEnter, lblSlot7.MouseEnter, lblSlot8.MouseEnter
        Dim myLabel As Label
        myLabel = CType(sender, Label)
        RaiseEvent OnHelpDescriptionChange("Line information for " + myLabel.Text + " slot")
    End Sub

    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlot1.MouseLeave, lblSlot2.MouseLeave, lblSlot3.MouseLeave, lblSlot4.MouseLeave, lblSlot5.MouseLeave, lblSlot6.MouseLeave, lblSlot7.MouseLeave, lblSlot8.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
