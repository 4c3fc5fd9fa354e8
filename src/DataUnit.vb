' Holds program-wide state in Shared fields with no methods, so all code shares one copy: user
' details, blind levels with timing and sound paths, five chip slots with value, amount and
' picture path, and prizes.
Imports System.Security.Cryptography
Imports System.IO.StringReader
Imports System.Drawing.Imaging
Public Class DataUnit

    Public Shared ProgramDir As String
    Public Shared UserName As String
    Public Shared ProductKey As String

    ''' <summary>
    ''' VB array bounds give the upper index, so each blind table has 20 entries, 0 through 19.
    ''' </summary>
    Public Shared BlindsBig(19) As Integer
    Public Shared BlindsSmall(19) As Integer
    Public Shared BlindTime As Integer
    Public Shared CurrentLevel As Integer
    Public Shared WarningSound As String
    Public Shared BlindSound As String

    Public Shared Chip1Value As Integer
    Public Shared Chip2Value As Integer
    Public Shared Chip3Value As Integer
    Public Shared Chip4Value As Integer
    Public Shared Chip5Value As Integer
    Public Shared Chip1Amount As Integer
    Public Shared Chip2Amount As Integer
    Public Shared Chip3Amount As Integer
    Public Shared Chip4Amount As Integer
    Public Shared Chip5Amount As Integer
    Public Shared Chip1Pic As String
    Public Shared Chip2Pic As String
    Public Shared Chip3Pic As String
    Public Shared Chip4Pic As String
    Public Shared Chip5Pic As String

    ''' <summary>
    ''' Ten entries, indices 0 through 9.
    ''' </summary>
    Public Shared Prize(9) As Integer
    Public Shared PrizePool As Integer

End Class
