''' <summary>
''' Holds the game state in Shared fields behind Shared properties, so every form reads and writes
''' the same single copy without creating an instance. The state covers the subject, the team roster
''' and scores in five-slot arrays, the current question and answer with their values, and several
''' flags. The values last for the life of the process, and nothing here resets them. The indexed
''' properties take a Byte index with no bounds check.
''' </summary>
Public Class clsTeam
    Private Shared m_SubjectTitle As String
    Public Shared Property SubjectTitle() As String
        Get
            Return m_SubjectTitle
        End Get
        Set(ByVal Value As String)
            m_SubjectTitle = Value
        End Set
    End Property

    ''' <summary>
    ''' SubjectIdent is read together with SubjectTitle when the answer-sheet report loads.
    ''' </summary>
    Private Shared m_SubjectIdent As Long
    Public Shared Property SubjectIdent() As Long
        Get
            Return m_SubjectIdent
        End Get
        Set(ByVal Value As Long)
            m_SubjectIdent = Value
        End Set
    End Property

    ''' <summary>
    ''' The count is stored as an Integer but exposed as a Byte. The setter is the only writer and
    ''' only takes a Byte, so the value stays within 0–255 and the CByte in the getter cannot
    ''' overflow.
    ''' </summary>
    Private Shared m_TeamCount As Integer
    Public Shared Property TeamCount() As Byte
        Get
            Return CByte(m_TeamCount)
        End Get
        Set(ByVal Value As Byte)
            m_TeamCount = Value
        End Set
    End Property

    ''' <summary>
    ''' Declaring the array with (4) gives five elements, indices 0 to 4. An index from 5 to 255
    ''' throws IndexOutOfRangeException, and a slot that was never set returns Nothing.
    ''' </summary>
    Private Shared m_TeamMem(4) As String
    Public Shared Property TeamMember(ByVal bytIndex As Byte) As String
        Get
            Return m_TeamMem(bytIndex)
        End Get
        Set(ByVal Value As String)
            m_TeamMem(bytIndex) = Value
        End Set
    End Property

    'Define TeamScore
    Private Shared m_TeamScore(4) As Decimal
    ''' <summary>
    ''' The setter never replaces the score: it adds Value by default, or subtracts it when bolAdd
    ''' is False. For example, a score of 200 becomes 300 after TeamScore(1) = 100, and drops back
    ''' to 200 after TeamScore(1, False) = 100. The getter ignores bolAdd. Zeroing a slot therefore
    ''' means subtracting its current value.
    ''' </summary>
    Public Shared Property TeamScore(ByVal bytIndex As Byte, Optional ByVal bolAdd As Boolean = True) As Decimal
        Get
            Return m_TeamScore(bytIndex)
        End Get
        Set(ByVal Value As Decimal)
            If bolAdd Then
                m_TeamScore(bytIndex) += Value
            Else
                m_TeamScore(bytIndex) -= Value
            End If
        End Set
    End Property

    'Define ActiveTeamSelect
    Private Shared m_ActiveTeam As Byte

    ''' <summary>
    ''' The active team is a plain Byte with no check against TeamCount or the five array slots.
    ''' </summary>
    Public Shared Property ActiveTeamSelect() As Byte
        Get
            Return m_ActiveTeam
        End Get
        Set(ByVal Value As Byte)
            m_ActiveTeam = Value
        End Set
    End Property

    'Define Catagory
    Private Shared m_Catagory As String
    Public Shared Property Catagory() As String
        Get
            Return m_Catagory
        End Get
        Set(ByVal Value As String)
            m_Catagory = Value
        End Set
    End Property

    'Define Question
    Private Shared m_Question As String
    Public Shared Property Question() As String
        Get
            Return m_Question
        End Get
        Set(ByVal Value As String)
            m_Question = Value
        End Set
    End Property

    Private Shared m_QuestOle As String
    Public Shared Property QuestOle() As String
        Get
            Return m_QuestOle
        End Get
        Set(ByVal Value As String)
            m_QuestOle = Value
        End Set
    End Property

    'Define Answer
    Private Shared m_Answer As String
    Public Shared Property Answer() As String
        Get
            Return m_Answer
        End Get
        Set(ByVal Value As String)
            m_Answer = Value
        End Set
    End Property

    Private Shared m_AnsOle As String
    Public Shared Property AnsOle() As String
        Get
            Return m_AnsOle
        End Get
        Set(ByVal Value As String)
            m_AnsOle = Value
        End Set
    End Property

    ''' <summary>
    ''' This field backs QuestValue further down, not DblJeopValue; the two values are kept
    ''' separately.
    ''' </summary>
    Private Shared m_CurQuestValue As Decimal
    Private Shared m_DblJeopValue As Decimal
    'Define DblJeopValue
    Public Shared Property DblJeopValue() As Decimal
        Get
            Return m_DblJeopValue
        End Get
        Set(ByVal Value As Decimal)
            m_DblJeopValue = Value
        End Set
    End Property

    ''' <summary>
    ''' This field backs the DoubleJeopardy property even though the names differ.
    ''' </summary>
    Private Shared m_CurQuestDblJeop As Boolean
    'Define DoubleJeopardy
    Public Shared Property DoubleJeopardy() As Boolean
        Get
            Return m_CurQuestDblJeop
        End Get
        Set(ByVal Value As Boolean)
            m_CurQuestDblJeop = Value
        End Set
    End Property

    'Define QuestValue
    Public Shared Property QuestValue() As Decimal
        Get
            Return m_CurQuestValue
        End Get
        Set(ByVal Value As Decimal)
            m_CurQuestValue = Value
        End Set
    End Property

    'Define JeopOptLocked
    Private Shared m_JeopOptLocked As Boolean
    Public Shared Property JeopOptLocked() As Boolean
        Get
            Return m_JeopOptLocked
        End Get
        Set(ByVal Value As Boolean)
            m_JeopOptLocked = Value
        End Set
    End Property

    'Define TeamWinners
    Private Shared m_WinningTeam(4) As Decimal
    ''' <summary>
    ''' Unlike TeamScore, this setter assigns the value directly and uses the same five slots,
    ''' indices 0 to 4.
    ''' </summary>
    Public Shared Property TeamWinners(ByVal bytIndex As Byte) As Decimal
        Get
            Return m_WinningTeam(bytIndex)
        End Get
        Set(ByVal Value As Decimal)
            m_WinningTeam(bytIndex) = Value
        End Set
    End Property

    'Define GameOver
    Private Shared m_GameOver As Boolean
    Public Shared Property GameOver() As Boolean
        Get
            Return m_GameOver
        End Get
        Set(ByVal Value As Boolean)
            m_GameOver = Value
        End Set
    End Property

    'Define ReportEntry - Property To Handle Print Question Board
    Private Shared m_ReportEntry As Boolean
    ''' <summary>
    ''' AnsShtReport_Closed reads this flag to decide whether closing the report opens
    ''' JeopardyPrint.
    ''' </summary>
    Public Shared Property ReportEntry() As Boolean
        Get
            Return m_ReportEntry
        End Get
        Set(ByVal Value As Boolean)
            m_ReportEntry = Value
        End Set
    End Property

    'Define PicPath - Property To Handle The Picture Pointer
    Private Shared m_PicPath As String
    Public Shared Property PicPath() As String
        Get
            Return m_PicPath
        End Get
        Set(ByVal Value As String)
            m_PicPath = Value
        End Set
    End Property

    'Define PicTitle - Property To Handle The Picture Title
    Private Shared m_PicTitle As String
    Public Shared Property PicTitle() As String
        Get
            Return m_PicTitle
        End Get
        Set(ByVal Value As String)
            m_PicTitle = Value
        End Set
    End Property
End Class
