''' <summary>
''' Plain data holders with no methods: two classes of fields, and two structures of public fields
''' that are copied by value.
''' </summary>
Public Class Snapshot
    Private number As Integer
    Private text As String
End Class

Public Class ItemRecord
    ''' <summary>
    ''' Every field is a string, so Size and Date hold text rather than numeric or DateTime values.
    ''' </summary>
    Public Name As String, Path As String, [Type] As String, Size As String, [Date] As String, Owner As String, Category As String, Description As String
End Class

''' <summary>
''' Value type of eighteen integers; each assignment copies every field, and a default instance is
''' all zeros.
''' </summary>
Public Structure DeviceStatus
    Public Left As Integer
    Public Top As Integer
    Public Right As Integer
    Public Bottom As Integer
    Public Width As Integer
    Public Height As Integer
    Public Depth As Integer
    Public Mode As Integer
    Public Flags As Integer
    Public Style As Integer
    Public Color As Integer
    Public Weight As Integer
    Public Align As Integer
    Public Offset As Integer
    Public Length As Integer
    Public Count As Integer
    Public Index As Integer
    Public Capacity As Integer
End Structure

''' <summary>
''' Copying this structure copies array references, not array contents, so copies share their Names,
''' Paths, Extensions and Tags arrays.
''' </summary>
Public Structure DocumentInfo
    Public Left As Integer
    Public Top As Integer
    Public Width As Integer
    Public Height As Integer
    Public Title As String
    Public Author As String
    Public Copies As Integer
    Public Subject As String
    Public Keywords As String
    Public Pages As Integer
    Public Names As String()
    Public Paths As String()
    Public Extensions As String()
    Public Priority As Integer
    Public IsLandscape As Boolean
    Public IsDuplex As Boolean
    Public Caption As String
    ''' <summary>
    ''' Uses the Windows Forms FormBorderStyle enum; a default instance holds None, its zero member.
    ''' </summary>
    Public BorderStyle As FormBorderStyle
    Public Header As String
    Public Footer As String
    Public Prefix As String
    Public Suffix As String
    Public Separator As String
    Public Template As String
    Public Format As String
    Public Encoding As String
    Public Culture As String
    Public Notes As String
    Public Limit As Integer
    Public Tags As String()
    Public Comment As String
    Public Signature As String
End Structure
