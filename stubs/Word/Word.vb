' Stand-in for Microsoft Word's object library: Word is a host program that can't run here.
' It holds only the members that the Finish page calls; showing Word prints the active document's
' full path to standard output, so a run tells which file Word would show.
Namespace Word

    Public Class Application
        Public ReadOnly Documents As Documents
        Public ActiveDocument As Document
        Private bVisible As Boolean

        Public Sub New()
            Documents = New Documents(Me)
        End Sub

        Public Property Visible() As Boolean
            Get
                Return bVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                If value AndAlso ActiveDocument IsNot Nothing Then
                    Console.WriteLine("Word shows " & ActiveDocument.FullName)
                End If
            End Set
        End Property
    End Class

    Public Class Documents
        Private ReadOnly wApp As Application

        Friend Sub New(ByVal app As Application)
            wApp = app
        End Sub

        Public Function Open(ByVal FileName As String) As Document
            Dim wDoc As New Document(wApp, System.IO.Path.GetFullPath(FileName))
            wDoc.Activate()
            Return wDoc
        End Function
    End Class

    Public Class Document
        Private ReadOnly wApp As Application
        Public ReadOnly FullName As String

        Friend Sub New(ByVal app As Application, ByVal sFullName As String)
            wApp = app
            FullName = sFullName
        End Sub

        Public Sub Activate()
            wApp.ActiveDocument = Me
        End Sub
    End Class

End Namespace
