' Stand-in for the CAD system's command-line input (Bricscad.EditorInput): its prompts read the
' user's answers from a text reader and write to a text writer. Enter takes the prompt's default,
' the end of input cancels, and an answer that the prompt refuses is asked again.
Imports System.Globalization
Imports System.IO
Imports Teigha.DatabaseServices
Imports Teigha.Geometry

Namespace Bricscad.EditorInput

    Public Enum PromptStatus
        OK
        None
        [Error]
        Cancel
    End Enum

    Public Class PromptResult
        Public ReadOnly Property Status As PromptStatus
        Public ReadOnly Property StringResult As String

        Friend Sub New(Status As PromptStatus, StringResult As String)
            Me.Status = Status : Me.StringResult = StringResult
        End Sub
    End Class

    Public Class PromptDoubleResult
        Inherits PromptResult
        Public ReadOnly Property Value As Double

        Friend Sub New(Status As PromptStatus, Value As Object)
            MyBase.New(Status, Nothing)
            Me.Value = If(Value, 0)
        End Sub
    End Class

    Public Class PromptIntegerResult
        Inherits PromptResult
        Public ReadOnly Property Value As Integer

        Friend Sub New(Status As PromptStatus, Value As Object)
            MyBase.New(Status, Nothing)
            Me.Value = If(Value, 0)
        End Sub
    End Class

    Public Class PromptPointResult
        Inherits PromptResult
        Public ReadOnly Property Value As Point3d

        Friend Sub New(Status As PromptStatus, Value As Object)
            MyBase.New(Status, Nothing)
            Me.Value = If(Value, New Point3d)
        End Sub
    End Class

    Public Class PromptSelectionResult
        Public ReadOnly Property Status As PromptStatus
        Public ReadOnly Property Value As SelectionSet

        Friend Sub New(Status As PromptStatus, Value As SelectionSet)
            Me.Status = Status : Me.Value = Value
        End Sub
    End Class

    Public Class SelectionSet
        Private ReadOnly Ids As ObjectId()

        Friend Sub New(Ids As ObjectId())
            Me.Ids = Ids
        End Sub

        Public Function GetObjectIds() As ObjectId()
            Return Ids
        End Function
    End Class

    Public Class SelectionFilter
        Private ReadOnly Vals As TypedValue()

        Public Sub New(Vals As TypedValue())
            Me.Vals = Vals
        End Sub

        ''' <summary>Whether the entity's type is among those (comma-separated) of every type value.</summary>
        Friend Function Fits(Ent As Entity) As Boolean
            Return Vals.All(Function(Tv) Tv.TypeCode <> DxfCode.Start OrElse
                CStr(Tv.Value).Split(","c).Any(Function(Nam) Nam.Trim.Equals(Ent.DxfName, StringComparison.OrdinalIgnoreCase)))
        End Function
    End Class

    Public Class PromptOptions
        Public Property Message As String

        Public Sub New(Message As String)
            Me.Message = Message
        End Sub

        ''' <summary>The message with the choices and the default that Enter takes, as the prompt shows it.</summary>
        Friend Function Text(Dft As String, Optional Choices As String = "") As String
            Return Message.TrimEnd(":"c, " "c) & Choices & If(Dft Is Nothing, "", " <" & Dft & ">") & ": "
        End Function
    End Class

    Public Class KeywordCollection
        Friend ReadOnly Names As New List(Of String)
        Public Property [Default] As String

        Public Sub Add(Name As String)
            Names.Add(Name)
        End Sub

        ''' <summary>The keyword, as declared, that the answer names whole or by its capital letters.</summary>
        Friend Function Match(Ans As String) As String
            Return Names.FirstOrDefault(Function(Nam) Ans.Equals(Nam, StringComparison.OrdinalIgnoreCase) OrElse
                Ans.Equals(New String(Nam.Where(AddressOf Char.IsUpper).ToArray), StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class PromptKeywordOptions
        Inherits PromptOptions
        Public ReadOnly Property Keywords As New KeywordCollection

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub
    End Class

    Public Class PromptNumericalOptions
        Inherits PromptOptions
        Public Property AllowZero As Boolean = True
        Public Property AllowNegative As Boolean = True
        ''' <summary>The value that Enter takes, if one was set.</summary>
        Friend Dft As Double?

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub

        ''' <summary>The typed number, or Nothing where it isn't one or these options refuse it.</summary>
        Friend Function Parse(Ans As String, Whole As Boolean) As Object
            Dim Val As Double
            If Not Double.TryParse(Ans, NumberStyles.Float, CultureInfo.InvariantCulture, Val) Then Return Nothing
            If Whole AndAlso (Val <> Math.Floor(Val) OrElse Math.Abs(Val) > Integer.MaxValue) Then Return Nothing
            If (Val = 0 AndAlso Not AllowZero) OrElse (Val < 0 AndAlso Not AllowNegative) Then Return Nothing
            Return Val
        End Function

        Friend Function Refusal(Whole As Boolean) As String
            Return "Requires" & If(AllowNegative, "", " positive") & If(AllowZero, "", " nonzero") & If(Whole, " integer.", " number.")
        End Function
    End Class

    Public Class PromptDoubleOptions
        Inherits PromptNumericalOptions

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub

        Public Property DefaultValue As Double
            Get
                Return Dft.GetValueOrDefault
            End Get
            Set(Val As Double)
                Dft = Val
            End Set
        End Property
    End Class

    Public Class PromptIntegerOptions
        Inherits PromptNumericalOptions

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub

        Public Property DefaultValue As Integer
            Get
                Return Dft.GetValueOrDefault
            End Get
            Set(Val As Integer)
                Dft = Val
            End Set
        End Property
    End Class

    Public Class PromptDistanceOptions
        Inherits PromptNumericalOptions
        Public Property BasePoint As Point3d
        Public Property UseBasePoint As Boolean

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub
    End Class

    Public Class PromptPointOptions
        Inherits PromptOptions

        Public Sub New(Message As String)
            MyBase.New(Message)
        End Sub
    End Class

    Public Class Editor
        Private ReadOnly Dbs As Database
        Private ReadOnly Inp As TextReader, Out As TextWriter, Echo As Boolean
        Private AtLineStart As Boolean = True

        ''' <param name="Echo">Whether to write each answer after its prompt, as a terminal would show it.</param>
        Friend Sub New(Dbs As Database, Inp As TextReader, Out As TextWriter, Echo As Boolean)
            Me.Dbs = Dbs : Me.Inp = Inp : Me.Out = Out : Me.Echo = Echo
        End Sub

        Public Sub WriteMessage(Message As String, ParamArray Parameter() As Object)
            Write(If(Parameter.Length = 0, Message, String.Format(Message, Parameter)))
        End Sub

        ''' <summary>Writes text; a leading line break adds no empty line where the output is at a line's start.</summary>
        Private Sub Write(Txt As String)
            If AtLineStart Then Txt = Txt.TrimStart(ChrW(13), ChrW(10))
            If Txt = "" Then Exit Sub
            Out.Write(Txt)
            Out.Flush()
            AtLineStart = Txt.EndsWith(vbLf)
        End Sub

        ''' <summary>Shows the prompt on a line of its own and reads the answer, trimmed; Nothing at the end of input.</summary>
        Friend Function Ask(Prompt As String) As String
            Write(vbLf & Prompt.TrimStart(ChrW(13), ChrW(10)))
            Dim Ans As String = Inp.ReadLine
            If Echo Then Out.WriteLine(Ans)
            AtLineStart = True
            Return Ans?.Trim
        End Function

        ''' <summary>Asks until Parse takes the answer (Nothing refuses it): OK with its value, None for
        ''' Enter, Cancel at the end of input.</summary>
        Private Function Ask(Prompt As String, Parse As Func(Of String, Object), Refusal As String, ByRef Val As Object) As PromptStatus
            Do
                Dim Ans As String = Ask(Prompt)
                If Ans Is Nothing Then Return PromptStatus.Cancel
                If Ans = "" Then Return PromptStatus.None
                Val = Parse(Ans)
                If Val IsNot Nothing Then Return PromptStatus.OK
                Write(vbLf & Refusal)
            Loop
        End Function

        Public Function GetKeywords(Opt As PromptKeywordOptions) As PromptResult
            Dim Kwds As KeywordCollection = Opt.Keywords
            Dim Val As Object = Nothing
            Dim Sts As PromptStatus = Ask(Opt.Text(Kwds.Default, " [" & String.Join("/", Kwds.Names) & "]"), AddressOf Kwds.Match, "Invalid option keyword.", Val)
            If Sts = PromptStatus.None AndAlso Kwds.Default IsNot Nothing Then Return New PromptResult(PromptStatus.OK, Kwds.Default)
            Return New PromptResult(Sts, Val)
        End Function

        Private Function AskNumber(Opt As PromptNumericalOptions, Whole As Boolean, ByRef Val As Object) As PromptStatus
            Dim Sts As PromptStatus = Ask(Opt.Text(If(Opt.Dft.HasValue, Point3d.Fmt(Opt.Dft.Value), Nothing)),
                                          Function(Ans) Opt.Parse(Ans, Whole), Opt.Refusal(Whole), Val)
            If Sts <> PromptStatus.None OrElse Not Opt.Dft.HasValue Then Return Sts
            Val = Opt.Dft.Value
            Return PromptStatus.OK
        End Function

        Public Function GetDouble(Opt As PromptDoubleOptions) As PromptDoubleResult
            Dim Val As Object = Nothing
            Return New PromptDoubleResult(AskNumber(Opt, False, Val), Val)
        End Function

        Public Function GetInteger(Opt As PromptIntegerOptions) As PromptIntegerResult
            Dim Val As Object = Nothing
            Return New PromptIntegerResult(AskNumber(Opt, True, Val), Val)
        End Function

        ''' <summary>A point typed as x,y or x,y,z.</summary>
        Private Shared Function ParsePoint(Ans As String) As Object
            Dim Crd As New List(Of Double)
            For Each Part As String In Ans.Split(","c)
                Dim Val As Double
                If Not Double.TryParse(Part, NumberStyles.Float, CultureInfo.InvariantCulture, Val) Then Return Nothing
                Crd.Add(Val)
            Next
            If Crd.Count = 2 Then Crd.Add(0)
            Return If(Crd.Count = 3, New Point3d(Crd(0), Crd(1), Crd(2)), Nothing)
        End Function

        Public Function GetPoint(Opt As PromptPointOptions) As PromptPointResult
            Dim Val As Object = Nothing
            Return New PromptPointResult(Ask(Opt.Text(Nothing), AddressOf ParsePoint, "Requires a point: x,y or x,y,z.", Val), Val)
        End Function

        ''' <summary>A distance typed as a number or, with a base point, as a point that far from it.</summary>
        Public Function GetDistance(Opt As PromptDistanceOptions) As PromptDoubleResult
            Dim Val As Object = Nothing
            Return New PromptDoubleResult(Ask(Opt.Text(Nothing), Function(Ans) If(Opt.Parse(Ans, False),
                If(Opt.UseBasePoint AndAlso ParsePoint(Ans) IsNot Nothing, Opt.BasePoint.GetVectorTo(ParsePoint(Ans)).Length, Nothing)),
                "Requires a distance or a point.", Val), Val)
        End Function

        ''' <summary>The entities of the current space that fit the filter.</summary>
        Private Function Fitting(Filter As SelectionFilter) As IEnumerable(Of ObjectId)
            Return CType(Dbs.GetObject(Dbs.CurrentSpaceId), BlockTableRecord).Where(Function(Id) Filter.Fits(Dbs.GetObject(Id)))
        End Function

        Private Shared Function Selected(Sts As PromptStatus, Ids As ObjectId()) As PromptSelectionResult
            If Sts = PromptStatus.None OrElse (Sts = PromptStatus.OK AndAlso Ids.Length = 0) Then Sts = PromptStatus.Error
            Return New PromptSelectionResult(Sts, New SelectionSet(Ids))
        End Function

        ''' <summary>ALL, or the entities' numbers as LIST shows them; those that don't fit the filter are left out.</summary>
        Public Function GetSelection(Filter As SelectionFilter) As PromptSelectionResult
            Dim Val As Object = Nothing
            Dim Sts As PromptStatus = Ask("Select objects (ALL or numbers): ", Function(Ans)
                If Ans.Equals("ALL", StringComparison.OrdinalIgnoreCase) Then Return Fitting(Filter).ToArray
                Dim Nums As New List(Of Long)
                For Each Part As String In Ans.Split({" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim Num As Long
                    If Not Long.TryParse(Part, Num) Then Return Nothing
                    Nums.Add(Num)
                Next
                Return Fitting(Filter).Where(Function(Id) Nums.Contains(Id.Handle)).ToArray
            End Function, "Requires ALL or entity numbers.", Val)
            Return Selected(Sts, If(Val, New ObjectId() {}))
        End Function

        Public Function SelectAll(Filter As SelectionFilter) As PromptSelectionResult
            Return Selected(PromptStatus.OK, Fitting(Filter).ToArray)
        End Function

        ''' <summary>Shows a temporary vector: the stand-in has no graphics screen, so it is listed on the command line.</summary>
        Public Sub DrawVector(From As Point3d, [To] As Point3d, Color As Integer, Highlighted As Boolean)
            Write(vbLf & "Vector " & From.ToString & " to " & [To].ToString & " colour " & Color)
        End Sub
    End Class

End Namespace
