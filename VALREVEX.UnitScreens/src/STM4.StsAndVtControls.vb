' Declares the Friend WithEvents fields of the partial class STM4, a UnitBaseControl: menu items,
' plain WinForms labels, and valrevex headers, labels, combo boxes and grid columns. The file
' holds no logic. Because each field is WithEvents, a method of the class with a Handles clause
' naming a field is attached to whatever control the field currently holds, and storing a
' different control in the field moves those handlers to it. Friend access makes every field
' reachable from anywhere in the same assembly.
Imports System.Windows.Forms
Imports ValrevexControls
Imports valrevexObjects
Imports Defs

Partial Public Class STM4
    Inherits UnitBaseControl

#Region " Component Designer generated code "

    ''' <summary>
    ''' Only nmsVc43 and nmsVc44 appear here without a prefix, while the nmsTu12Vc4 set runs from 41
    ''' through 44.
    ''' </summary>
    Friend WithEvents nmsVc43 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc44 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsTu12Vc41 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsTu12Vc42 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsTu12Vc43 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsTu12Vc44 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' These twelve items run from Vc1 to Vc4, each with Tug1 to Tug3, the same pattern as the
    ''' VcNTypeM combo boxes and lblVcNTugM labels declared below.
    ''' </summary>
    Friend WithEvents nmsVc1Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc1Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc1Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc2Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc2Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc2Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc3Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc3Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc3Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc4Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc4Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc4Tug3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MenuItem1, MenuItem3, MenuItem5 and MenuItem6 keep generic names, but being WithEvents they
    ''' can still be bound by Handles clauses like the other items.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc4Assigned As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc3Assigned As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc1Assigned As System.Windows.Forms.MenuItem
    Friend WithEvents nmsVc2Assigned As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' #Region only folds code in the editor and has no effect on compilation, so lblLineOffset
    ''' sits inside it while LineOffset is declared outside.
    ''' </summary>
    Friend WithEvents lblLineOffset As valrevexHeader
    Friend WithEvents FiberRate As valrevexLabel
    Friend WithEvents FiberMode As valrevexLabel
    Friend WithEvents Wavelength As valrevexLabel
#End Region
    ''' <summary>
    ''' Fields after #End Region are declared and bound exactly like those inside it.
    ''' </summary>
    Friend WithEvents SsmInternal As valrevexComboBox
    Friend WithEvents lblSsmInternal As valrevexHeader
    Friend WithEvents lblVc4Type As valrevexHeader
    Friend WithEvents lblVc4Status As valrevexHeader
    Friend WithEvents lblVc4Force As valrevexHeader
    Friend WithEvents LineOffset As valrevexLabel
    Friend WithEvents Vc4Type3 As valrevexComboBox
    Friend WithEvents Vc4Type2 As valrevexComboBox
    Friend WithEvents Vc3Type3 As valrevexComboBox
    Friend WithEvents Vc3Type2 As valrevexComboBox
    Friend WithEvents Vc2Type3 As valrevexComboBox
    Friend WithEvents Vc2Type2 As valrevexComboBox
    Friend WithEvents Vc1Type3 As valrevexComboBox
    Friend WithEvents Vc1Type2 As valrevexComboBox
    Friend WithEvents Vc4Type1 As valrevexComboBox
    Friend WithEvents Vc3Type1 As valrevexComboBox
    Friend WithEvents Vc2Type1 As valrevexComboBox
    Friend WithEvents Vc1Type1 As valrevexComboBox
    ''' <summary>
    ''' Vc4Bypass runs from 1 to 4 in a single set, unlike the VcNType combo boxes, which run from 1
    ''' to 3 for each of four prefixes.
    ''' </summary>
    Friend WithEvents Vc4Bypass1 As valrevexComboBox
    Friend WithEvents Vc4Bypass2 As valrevexComboBox
    Friend WithEvents Vc4Bypass3 As valrevexComboBox
    Friend WithEvents Vc4Bypass4 As valrevexComboBox
    Friend WithEvents lblVc4Tug1 As System.Windows.Forms.Label
    Friend WithEvents lblVc3Tug1 As System.Windows.Forms.Label
    Friend WithEvents lblVc2Tug1 As System.Windows.Forms.Label
    Friend WithEvents lblVc1Tug1 As System.Windows.Forms.Label
    Friend WithEvents lblVc4Tug3 As System.Windows.Forms.Label
    Friend WithEvents lblVc4Tug2 As System.Windows.Forms.Label
    Friend WithEvents lblVc3Tug3 As System.Windows.Forms.Label
    Friend WithEvents lblVc3Tug2 As System.Windows.Forms.Label
    Friend WithEvents lblVc2Tug3 As System.Windows.Forms.Label
    Friend WithEvents lblVc2Tug2 As System.Windows.Forms.Label
    Friend WithEvents lblVc1Tug3 As System.Windows.Forms.Label
    Friend WithEvents lblVc1Tug2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These status labels are plain System.Windows.Forms.Label objects rather than valrevex types,
    ''' so only standard Label members are available on them.
    ''' </summary>
    Friend WithEvents lblSts4Stat As System.Windows.Forms.Label
    Friend WithEvents lblSts3Stat As System.Windows.Forms.Label
    Friend WithEvents lblSts2Stat As System.Windows.Forms.Label
    Friend WithEvents lblSts1Stat As System.Windows.Forms.Label
    Friend WithEvents XmtLevel As valrevexLabel
    Friend WithEvents BypassBerThreshold As valrevexComboBox
    Friend WithEvents lblBypassBerThreshold As valrevexHeader
    ''' <summary>
    ''' CbwStatusE, D and C are declared in descending order, and field declaration order carries no
    ''' meaning.
    ''' </summary>
    Friend WithEvents CbwStatusE As valrevexLabel
    Friend WithEvents CbwStatusD As valrevexLabel
    Friend WithEvents CbwStatusC As valrevexLabel
    Friend WithEvents lblBkplaneMode As valrevexHeader
    Friend WithEvents BackplaneMode As valrevexComboBox
    Friend WithEvents lblCompSsm As valrevexHeader
    Friend WithEvents CompSsm As valrevexLabel
    ''' <summary>
    ''' BackplaneMode2 is a valrevexLabel while BackplaneMode is a valrevexComboBox, so code that
    ''' handles both has to account for the different types.
    ''' </summary>
    Friend WithEvents BackplaneMode2 As valrevexLabel
    Friend WithEvents CompOffset As valrevexLabel
    Friend WithEvents lblCompOffset As valrevexHeader
    Friend WithEvents RestoreTime As valrevexComboBox
    Friend WithEvents lblRestoreTime As valrevexHeader
    ''' <summary>
    ''' ColumnTus is an EnumColumn, not a valrevexGridColumn like the Tu columns that follow.
    ''' </summary>
    Friend WithEvents ColumnTus As EnumColumn
    Friend WithEvents lblTu As System.Windows.Forms.Label
    ''' <summary>
    ''' Global anchors the lookup at the root namespace. Inside VALREVEX.VALREVEX, a bare
    ''' VALREVEX.valrevexGridColumn would be searched under the enclosing VALREVEX namespace first,
    ''' so dropping Global can change or break how the type resolves.
    ''' </summary>
    Friend WithEvents TuType As Global.VALREVEX.valrevexGridColumn
    ''' <summary>
    ''' TuTest through TuStatus use the same root-anchored type as TuType, and each is matched by
    ''' name with a lblTu header declared after them.
    ''' </summary>
    Friend WithEvents TuTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblTuType As valrevexHeader
    Friend WithEvents lblTuTest As valrevexHeader
    Friend WithEvents lblTuRdi As valrevexHeader
    Friend WithEvents lblTuOnline As valrevexHeader
    Friend WithEvents lblTuStatus As valrevexHeader
    ''' <summary>
    ''' The headers for TuTifPort and TuTifPortSlot are declared in the opposite order to their
    ''' columns, which has no effect on how either is used.
    ''' </summary>
    Friend WithEvents TuTifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuTifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblTuTifPortSlot As valrevexHeader
    Friend WithEvents lblTuTifPort As valrevexHeader
End Class
