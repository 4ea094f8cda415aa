#Region "Imports"

Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports PhoneNumberFilesExt.frmMain

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Fields"

    ''' <summary>
    ''' These three are Private, unlike the Friend fields above, so only code inside frmMain can
    ''' reach this panel and its labels.
    ''' </summary>
    Private WithEvents panelOtp As Panel
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label

    ''' <summary>
    ''' des_ctrl is typed Object, so the compiler accepts any argument type for it.
    ''' </summary>
    Delegate Sub AddItemsTo(ByVal des_ctrl As Object, ByVal i As Integer, ByVal Filename As String, ByVal Filepath As String)
    Delegate Sub AddIteminList(ByVal des_ctrl As Object, ByVal oVar As MatchCollection)
    Delegate Sub AddItemsToEmailList(ByVal des_ctrl As Object, ByVal Filename As String, ByVal Filepath As String)
    ''' <summary>
    ''' textStr is declared as Double, not String, so callers pass a number here.
    ''' </summary>
    Delegate Sub GetControlObj(ByVal iControl As ListView, ByVal lstKeys As String, ByVal subIndex As Integer, ByVal textStr As Double)
    Delegate Sub SetControlText(ByVal iControl As Object, ByVal temp As Object, ByVal text As String)
    Delegate Sub GetAndLoadText(ByVal des_ctrl As RichTextBox, ByVal Filename As String)

#End Region

End Class
