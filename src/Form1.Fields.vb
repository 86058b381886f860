' Declares the form's shared fields, which are created along with the form, plus its constructor
' and a Dispose override that frees the designer components.
Imports System.Security.Permissions



Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Dim ini As workIni.IniReader = New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini") 'Nastavení
    ''' <summary>
    ''' Per-user file in a folder named from My.User.Name; a domain-qualified name adds another
    ''' folder level.
    ''' </summary>
    Dim iniRemind As workIni.IniReader = New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini")
    Dim actPokusůZbývá As Integer = 7

    Dim pcverze As String = "1.1"
    Dim oznaceniprogramu As String = "7111"

    Dim aktivováno As Boolean = False
    Dim aktivaceČekala As Boolean = False

    Dim CommandInputArg As String = ""

    Dim nwebbrowser As New WebBrowser()

    Dim zobrazenoOd As Integer = 0

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds eight colours, indices 0 to 7.
    ''' </summary>
    Dim PriorityColor(7) As Color

    Dim stat(3) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
