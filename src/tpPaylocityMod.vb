''' <summary>
''' Holds one module-wide OleDb connection, data set, adapter and SQL string, shared by every caller
''' in the program, together with a value-type record whose fields are all strings.
''' </summary>
Module tpPaylocityMod
    ''' <summary>
    ''' Module members are shared, so this one connection object is created when the module loads
    ''' and reused by all callers.
    ''' </summary>
    Private tpConnection As New OleDb.OleDbConnection
    Private tpDataSet As New DataSet
    Private tpDataAdaptor As New OleDb.OleDbDataAdapter
    Private tpSql As String

    ''' <summary>
    ''' Being a structure, assigning a record copies every field; each value is held as text, so
    ''' numbers and dates need converting by the caller.
    ''' </summary>
    Public Structure tpTransRec
        Public EmpNo As String
        Public Name As String
        Public OverrideDept As String
        Public Job As String
        Public Shift As String
        Public DE As String
        Public EarnCode As String
        Public Rate As String
        Public Hours As String
        ''' <summary>
        ''' The date and time are split across five separate string fields rather than kept as one
        ''' value.
        ''' </summary>
        Public Year As String
        Public Month As String
        Public Day As String
        Public Hour As String
        Public Minute As String
        Public Amount As String
        Public SeqNumber As String
        Public OverrideDiv As String
        Public OverrideBranch As String
        Public OverrideState As String
        Public OverrideLocal As String
        Public BlankFill As String
        Public Deduct3Hours As String
        Public Deduct3Amount As String
        Public SSN As String
        Public WorkComp As String
        Public RateNum As String
        Public PunchIn As String
        Public PunchOut As String
        Public OverrideTeam As String
    End Structure
End Module
