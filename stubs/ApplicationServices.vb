' Stand-in for the CAD system's application object (Bricscad.ApplicationServices): one open drawing
' and the modal dialogs shown over the CAD window.
Imports System.IO
Imports System.Windows.Forms
Imports Bricscad.EditorInput
Imports Teigha.DatabaseServices

Namespace Bricscad.ApplicationServices

    Public NotInheritable Class Application
        Public Shared ReadOnly Property DocumentManager As New DocumentCollection

        Public Shared Function ShowModalDialog(Frm As Form) As DialogResult
            Return Frm.ShowDialog()
        End Function
    End Class

    Public Class DocumentCollection
        Public Property MdiActiveDocument As Document
    End Class

    Public Class Document
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property Editor As Editor

        Friend Sub New(Inp As TextReader, Out As TextWriter, Echo As Boolean)
            Editor = New Editor(Database, Inp, Out, Echo)
        End Sub
    End Class

End Namespace

Namespace Teigha.Runtime

    ''' <summary>Marks a method as a command that the Command: line runs by its name.</summary>
    <AttributeUsage(AttributeTargets.Method, AllowMultiple:=True)>
    Public NotInheritable Class CommandMethodAttribute
        Inherits Attribute
        Public ReadOnly Property GlobalName As String

        Public Sub New(GlobalName As String)
            Me.GlobalName = GlobalName
        End Sub
    End Class

End Namespace
