' A finishing dialog for setup that reports the installed program and offers to start it and its
' readme. On load, labels are built from sExe; on close, the checked boxes decide what opens. Each
' file is opened only if it exists, and the form then closes. Callers set sPath and sExe before
' showing the form.
Imports System.IO

Public Class frmFinishDialog
#Region "Declarations"

    ''' <summary>
    ''' Joined directly to file names, so it needs a trailing separator, e.g. "C:\App\" &amp;
    ''' "tool.exe".
    ''' </summary>
    Public sPath As String = ""
    Public sExe As String = ""
    Public sWindowTitle As String = ""

#Region "Win32 API Declarations"

    Private Declare Auto Function FindWindow Lib "user32" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Auto Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

#End Region
#End Region

#Region "Event Procedures"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim sExec As String = ""


        'Launch product
        If chkProduct.Checked = True Then
            sExec = sPath & sExe
            If File.Exists(sExec) Then
                Process.Start(sExec)
            End If
        End If

        'handle word document
        Dim wApp As Word.Application

        'launch readme
        If chkDocument.Checked = True Then
            sExec = sPath & "read me.doc"
            If File.Exists(sExec) Then
                'Create new instance of Word
                wApp = New Word.Application
                ' A new Word instance opens the readme and is then made visible for the user.
                wApp.Documents.Open(sExec)
                wApp.ActiveDocument.Activate()
                wApp.Visible = True
            End If
        End If

        Me.Close()

    End Sub

#End Region

#Region "Private Procedures"

    ''' <summary>
    ''' Returns the main window handle of the first process with that name, or 0 when none runs.
    ''' </summary>
    Private Function getWnd(ByVal sProcessName As String) As Int32
        Dim pProcess() As System.Diagnostics.Process
        pProcess = System.Diagnostics.Process.GetProcessesByName(sProcessName)

        If pProcess.Length <> 0 Then
            Return pProcess(0).MainWindowHandle.ToInt32
        End If
    End Function

#End Region

    Private Sub frmFinishDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Update Labels
        Dim sAppName As String = Me.sExe.ToLower.Replace(".exe", "")
        Me.lblMessage.Text = "Setup has finished installing " & sAppName & " on your computer."
        Me.lblMessage1.Text = "Setup can launch the Read Me file and " & sAppName & vbCrLf & "Choose the options you want below"
    End Sub

End Class
