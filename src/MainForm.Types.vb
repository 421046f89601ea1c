' Declares MainForm's error-code enumeration and a structure holding one model's code, name,
' device type and usage flags.
Imports System.Data.Common
Imports System.Math
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Failure codes are negative, NonError is zero, and MAXError is the only positive value.
    ''' </summary>
    Private Enum ErrorList
        LimitCheckError = -6
        DataError = -5
        DBError = -4
        ResultError = -3
        ReceiveError = -2
        SendError = -1
        NonError = 0
        MAXError = 1
    End Enum


    ''' <summary>
    ''' Every field is a String, so the usage flags are held as text, not Boolean.
    ''' </summary>
    Structure ModelInfo
        Public Code As String
        Public Name As String
        Public DeviceTypeCode As String
        Public TDUseYn As String
        Public HifuUseYn As String
        Public RfUseYn As String
        Public EpUseYn As String
        Public LowProdUseYn As String
        Public LdmUseYn As String
    End Structure

End Class
