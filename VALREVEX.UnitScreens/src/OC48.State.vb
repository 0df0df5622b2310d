Partial Public Class OC48
    Inherits UnitBaseControl
    ' The screen's state, which its code reads and no piece declared (as Stm16 keeps it).
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    Private m_ActiveConfigPasted As Boolean = False
    Private m_Commit As valrevexCommit
    Private m_StsTypeMain As New CParentInfo
    Private m_StsTypeBackup As New CParentInfo
    Private m_Sts3Type(15) As Integer
    Private m_StsTypeArray(11) As Boolean
    Private m_Sts1TypeIsVt As Boolean = True
    Private m_UnitVersion As Integer = -1
    Private m_Package1Version As Integer = 0
    Private m_Package2Version As Integer = 0
    Private m_Package1SubVersion As Integer = 0
    Private m_Package2SubVersion As Integer = 0

End Class
