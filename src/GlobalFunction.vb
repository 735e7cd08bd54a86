' Provides shared helpers that turn text into SQL parameter values and pick parts out of asset
' codes. The segment lengths of an asset code come from the constants below.
Option Strict Off
Option Explicit On

Imports System.io

Module GlobalFunction

    Public Const BRANCH_LENGTH As Integer = 1
    Public Const ASSETTYPE_LENGTH As Integer = 1
    Public Const ASSETGROUP_LENGTH As Integer = 8
    Public Const RUNNING_LENGTH As Integer = 4
    Public Const FIRSTGROUP_LENGTH As Integer = 10


    ''' <summary>
    ''' A missing (Nothing), blank or whitespace-only value becomes DBNull for SQL parameters. Any
    ''' other value is trimmed.
    ''' </summary>
    Public Function ParamText(ByVal t As String)
        If t Is Nothing OrElse t.Trim = "" Then
            Return DBNull.Value
        Else
            Return t.Trim
        End If
    End Function

    ''' <summary>
    ''' With branch and type each one character long, the group is characters 3 to 10, i.e.
    ''' Substring(2, 8); a non-empty code shorter than 10 characters throws.
    ''' </summary>
    Function GetAssetGroup(ByVal AssetCode As String) As String
        If AssetCode = "" Then
            Return ""
        End If
        Return AssetCode.Substring(BRANCH_LENGTH + ASSETTYPE_LENGTH, ASSETGROUP_LENGTH)
    End Function

    ''' <summary>
    ''' Maps the account database name loaded by ConfigLoader to a one-character branch code; any
    ''' unlisted name gives "0".
    ''' </summary>
    Function GetBranchCode() As String
        Dim TmpCode As Object = "0"
        Select Case CFAccountDatabase.ToString
            Case "CHAI_ASSET"
                TmpCode = "3"
            Case "CH_AUTO_ASSET"
                TmpCode = "1"
            Case "CH_BANPHO_ASSET"
                TmpCode = "2"
        End Select
        Return TmpCode
    End Function


End Module
