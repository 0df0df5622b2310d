' Builds the list of datapoint changes the user has made in this rate-limit control, and a
' matching list that would restore the earlier values. Each group of settings is kept as two
' parallel arrays: a Now array with the edited values and a Val array with the values before
' editing. Configure walks the same 24 groups of 8 instances twice in the same order, first
' collecting the Now values that differ from Val, then the Val values for the same slots. The
' first list goes back to the caller through the ByRef arrays, and the undo list is appended to
' the control's undo collections.
Imports ValrevexObjects
Partial Public Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl


#Region "Configure and ConfigureCount override functions"


    ''' <summary>
    ''' Implements the DatapointCustomControl configure step. The caller gets a two-column index
    ''' table (datapoint index, instance) and a value array. When nothing was edited or an error
    ''' occurs, both come back as Nothing. Each call with edits also pushes one undo snapshot. The
    ''' snapshot holds the pre-edit values for the same slots in the same order.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure

        'zero the output parms
        ConfigValues = Nothing
        ' Both outputs are cleared before any other work, so every early Exit Sub and the Catch
        ' path leave the caller with Nothing rather than arrays from an earlier call.
        ConfigIndices = Nothing

        ' Every step below is inside this Try. Any failure, including writing past the end of an
        ' allocated array, ends in the Catch and is reported through PassError, not thrown to the
        ' caller.
        Try
            'exit now if we don't need to configure
            If m_IsEdited = False Then Exit Sub

            'dim new arrays to handle all possible rows 
            Dim TotalCount As Int16 = GetConfigureCount()
            ' The two counts set the row capacity of the arrays below. The loops then fill rows 0,
            ' 1, 2 and so on without checking that capacity, so each count must be at least the
            ' number of changed slots. With 24 groups of 8 instances, at most 192 slots can
            ' differ.
            Dim TotalUndoCount As Int16 = GetUndoCount()
            ' Creates a rank-2 Int16 array, TotalCount rows by 2 columns. Column 0 holds the
            ' datapoint index constant for a group, and column 1 holds the instance number 0 to 7.
            ' Rows past the last one filled keep the Int16 default of 0.
            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), TotalCount, 2)
            ' A one-dimensional Object array whose row k holds the new value for the index pair in
            ' ConfigIndices row k. Unfilled rows stay Nothing.
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), TotalCount)
            ' The undo table has the same two-column layout as ConfigIndices. It is sized by the
            ' undo count instead of the configure count.
            Dim UndoIndices As Array = Array.CreateInstance(System.Type.GetType("System.Int16"), TotalUndoCount, 2)
            ' Undo row k holds the pre-edit value for UndoIndices row k.
            Dim UndoValues As Array = Array.CreateInstance(System.Type.GetType("System.Object"), TotalUndoCount)

            ' A single running row counter is shared by all 24 loops. The groups are therefore
            ' packed one after another in the order of the loops, with no gaps between them.
            Dim ConfigCount As Integer = 0

            'loop thru all instances until we've looked at all of them
            Dim Instance As Integer

            ' Page 6 - Limits/Stats

            For Instance = 0 To 7
                ' A slot is sent only when its edited value differs from its pre-edit value;
                ' unchanged instances add no row. The first subscript 0 picks the first of three
                ' rows in the LimitUni arrays.
                If LimitUniNow(0, Instance) <> LimitUniVal(0, Instance) Then
                    ' Each group of instances is tied to its own datapoint index constant. This is
                    ' how the receiver tells which setting a row belongs to.
                    ConfigIndices(ConfigCount, 0) = LimitUni1Index
                    ' The Integer loop variable is converted to Int16 when stored. Instances 0 to
                    ' 7 fit easily.
                    ConfigIndices(ConfigCount, 1) = Instance
                    ' The edited Now value is what gets sent. For example, if only LimitUniNow(0,
                    ' 3) differs, row 0 becomes (LimitUni1Index, 3) with that new value, and
                    ' ConfigCount becomes 1.
                    ConfigValues(ConfigCount) = LimitUniNow(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Same test on the second LimitUni row, paired with LimitUni2Index. Any rows it
                ' adds follow directly after those from the first LimitUni row.
                If LimitUniNow(1, Instance) <> LimitUniVal(1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitUni2Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitUniNow(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third LimitUni row, paired with LimitUni3Index.
                If LimitUniNow(2, Instance) <> LimitUniVal(2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitUni3Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitUniNow(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' The LimitMulti arrays use the same three-row layout and the same compare, store
                ' and bump pattern as LimitUni. Row 0 here maps to LimitMulti1Index.
                If LimitMultiNow(0, Instance) <> LimitMultiVal(0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitMulti1Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitMultiNow(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Second LimitMulti row, paired with LimitMulti2Index.
                If LimitMultiNow(1, Instance) <> LimitMultiVal(1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitMulti2Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitMultiNow(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third LimitMulti row, paired with LimitMulti3Index.
                If LimitMultiNow(2, Instance) <> LimitMultiVal(2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitMulti3Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitMultiNow(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' LimitBroad follows the same three-row pattern. Row 0 maps to LimitBroad1Index.
                If LimitBroadNow(0, Instance) <> LimitBroadVal(0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitBroad1Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitBroadNow(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Second LimitBroad row, paired with LimitBroad2Index.
                If LimitBroadNow(1, Instance) <> LimitBroadVal(1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitBroad2Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitBroadNow(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third LimitBroad row, paired with LimitBroad3Index.
                If LimitBroadNow(2, Instance) <> LimitBroadVal(2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = LimitBroad3Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitBroadNow(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' InRateLimit is the last of the three-row groups. Row 0 maps to
                ' InRateLimit1Index.
                If InRateLimitNow(0, Instance) <> InRateLimitVal(0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = InRateLimit1Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = InRateLimitNow(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Second InRateLimit row, paired with InRateLimit2Index.
                If InRateLimitNow(1, Instance) <> InRateLimitVal(1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = InRateLimit2Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = InRateLimitNow(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third InRateLimit row, paired with InRateLimit3Index. Up to this point, at most
                ' 12 groups of 8, or 96 rows, can have been added.
                If InRateLimitNow(2, Instance) <> InRateLimitVal(2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = InRateLimit3Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = InRateLimitNow(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' LimitQueue is three-dimensional: a 3 by 4 grid of settings, each with 8
                ' instances. Subscripts (a, b) pair with the constant named Limit followed by a+1
                ' and then b. Here (0, 0) gives Limit10Index, and (2, 3) further down gives
                ' Limit33Index.
                If LimitQueueNow(0, 0, Instance) <> LimitQueueVal(0, 0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit10Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(0, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (0, 1), paired with Limit11Index.
                If LimitQueueNow(0, 1, Instance) <> LimitQueueVal(0, 1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit11Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(0, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (0, 2), paired with Limit12Index.
                If LimitQueueNow(0, 2, Instance) <> LimitQueueVal(0, 2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit12Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(0, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (0, 3), paired with Limit13Index. This closes the first row of the
                ' queue grid.
                If LimitQueueNow(0, 3, Instance) <> LimitQueueVal(0, 3, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit13Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(0, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Second grid row starts at (1, 0), paired with Limit20Index.
                If LimitQueueNow(1, 0, Instance) <> LimitQueueVal(1, 0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit20Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(1, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (1, 1), paired with Limit21Index.
                If LimitQueueNow(1, 1, Instance) <> LimitQueueVal(1, 1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit21Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(1, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (1, 2), paired with Limit22Index.
                If LimitQueueNow(1, 2, Instance) <> LimitQueueVal(1, 2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit22Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(1, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (1, 3), paired with Limit23Index.
                If LimitQueueNow(1, 3, Instance) <> LimitQueueVal(1, 3, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit23Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(1, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third grid row starts at (2, 0), paired with Limit30Index.
                If LimitQueueNow(2, 0, Instance) <> LimitQueueVal(2, 0, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit30Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(2, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (2, 1), paired with Limit31Index.
                If LimitQueueNow(2, 1, Instance) <> LimitQueueVal(2, 1, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit31Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(2, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (2, 2), paired with Limit32Index.
                If LimitQueueNow(2, 2, Instance) <> LimitQueueVal(2, 2, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit32Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(2, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Grid position (2, 3), paired with Limit33Index. This is the last of the 24
                ' groups. ConfigCount now equals the number of rows filled in the outputs.
                If LimitQueueNow(2, 3, Instance) <> LimitQueueVal(2, 3, Instance) Then
                    ConfigIndices(ConfigCount, 0) = Limit33Index
                    ConfigIndices(ConfigCount, 1) = Instance
                    ConfigValues(ConfigCount) = LimitQueueNow(2, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            '********************************************************

            'now handle the undo

            ConfigCount = 0
            ' The counter was reset above, so undo rows start at 0. This pass visits the groups in
            ' exactly the same order with an equivalent test, so undo row k refers to the same
            ' datapoint and instance as config row k.
            For Instance = 0 To 7
                ' Val is on the left here, but the inequality gives the same result as in the
                ' first pass, so the same slots are chosen.
                If LimitUniVal(0, Instance) <> LimitUniNow(0, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitUni1Index
                    UndoIndices(ConfigCount, 1) = Instance
                    ' Undo stores the pre-edit Val value, which is the value to write back to
                    ' reverse the change. In the earlier example, row 0 would be (LimitUni1Index,
                    ' 3) holding LimitUniVal(0, 3).
                    UndoValues(ConfigCount) = LimitUniVal(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitUniVal(1, Instance) <> LimitUniNow(1, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitUni2Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitUniVal(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitUniVal(2, Instance) <> LimitUniNow(2, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitUni3Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitUniVal(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' LimitMulti undo rows, in the same order as the LimitMulti config rows.
                If LimitMultiVal(0, Instance) <> LimitMultiNow(0, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitMulti1Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitMultiVal(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitMultiVal(1, Instance) <> LimitMultiNow(1, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitMulti2Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitMultiVal(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitMultiVal(2, Instance) <> LimitMultiNow(2, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitMulti3Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitMultiVal(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' LimitBroad undo rows. They follow the LimitMulti undo rows directly, as in the
                ' first pass.
                If LimitBroadVal(0, Instance) <> LimitBroadNow(0, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitBroad1Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitBroadVal(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitBroadVal(1, Instance) <> LimitBroadNow(1, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitBroad2Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitBroadVal(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitBroadVal(2, Instance) <> LimitBroadNow(2, Instance) Then
                    UndoIndices(ConfigCount, 0) = LimitBroad3Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitBroadVal(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' InRateLimit undo rows. Each stores InRateLimitVal for a differing instance.
                If InRateLimitVal(0, Instance) <> InRateLimitNow(0, Instance) Then
                    UndoIndices(ConfigCount, 0) = InRateLimit1Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = InRateLimitVal(0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If InRateLimitVal(1, Instance) <> InRateLimitNow(1, Instance) Then
                    UndoIndices(ConfigCount, 0) = InRateLimit2Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = InRateLimitVal(1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If InRateLimitVal(2, Instance) <> InRateLimitNow(2, Instance) Then
                    UndoIndices(ConfigCount, 0) = InRateLimit3Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = InRateLimitVal(2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Queue grid undo starts at (0, 0) with Limit10Index. The grid is walked in the
                ' same row-major order as the config pass.
                If LimitQueueVal(0, 0, Instance) <> LimitQueueNow(0, 0, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit10Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(0, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(0, 1, Instance) <> LimitQueueNow(0, 1, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit11Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(0, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(0, 2, Instance) <> LimitQueueNow(0, 2, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit12Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(0, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(0, 3, Instance) <> LimitQueueNow(0, 3, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit13Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(0, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Second queue grid row, paired with the Limit2x constants.
                If LimitQueueVal(1, 0, Instance) <> LimitQueueNow(1, 0, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit20Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(1, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(1, 1, Instance) <> LimitQueueNow(1, 1, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit21Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(1, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(1, 2, Instance) <> LimitQueueNow(1, 2, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit22Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(1, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(1, 3, Instance) <> LimitQueueNow(1, 3, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit23Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(1, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Third queue grid row, paired with the Limit3x constants.
                If LimitQueueVal(2, 0, Instance) <> LimitQueueNow(2, 0, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit30Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(2, 0, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(2, 1, Instance) <> LimitQueueNow(2, 1, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit31Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(2, 1, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                If LimitQueueVal(2, 2, Instance) <> LimitQueueNow(2, 2, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit32Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(2, 2, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next

            For Instance = 0 To 7
                ' Final group, (2, 3) with Limit33Index. After it, the undo count of rows filled
                ' matches the config count.
                If LimitQueueVal(2, 3, Instance) <> LimitQueueNow(2, 3, Instance) Then
                    UndoIndices(ConfigCount, 0) = Limit33Index
                    UndoIndices(ConfigCount, 1) = Instance
                    UndoValues(ConfigCount) = LimitQueueVal(2, 3, Instance)
                    'bump our config count
                    ConfigCount += 1
                End If
            Next


            'save the undo values
            UndoValuesCollection.Add(UndoValues)
            ' The values array and the indices array are added to their separate collections one
            ' right after the other, so the two collections stay the same length. The snapshot
            ' saved at position n in one belongs to position n in the other. These lines are
            ' reached only when no earlier step has thrown.
            UndoIndicesCollection.Add(UndoIndices)

        Catch ex As Exception
            ' The error is passed on with the control's Name plus ".Configure" as its source.
            ' Output arrays already allocated by that point stay assigned, and no undo snapshot is
            ' saved for this call.
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub

#End Region

End Class
