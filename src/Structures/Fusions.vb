' Answers fusion questions from two XML tables loaded once at construction. One table maps an
' ordered pair of arcana to a result arcana. The other maps an intermediate arcana plus a third
' persona's arcana to the final arcana of a triangle fusion. Lookups scan the tables linearly and
' throw FusionResultNotFound when no row matches, while ReverseFuseNormal works backwards from a
' persona by re-running the forward arcana lookup and level rule on candidate pairs. Its persona
' lists and level lookups come from frmMain.Personas, which must be ready before it is called.
Imports System.Xml.Serialization

Namespace Structures
Public Class Fusions
    Private m_db As FusionResultsDB
    Private m_triangle_db As TriangleFusionResultsDB
    ''' <summary>
    ''' Deserializes both tables. A missing file, or XML that does not fit the target type, raises
    ''' out of the constructor, so no instance is left with a table unset.
    ''' </summary>
    Private Sub LoadDatabase(ByVal fusionFilename As String, ByVal triangleFusionFilename As String)
        Using fusion As System.IO.Stream = System.IO.File.OpenRead(fusionFilename)
            Dim serializer As New XmlSerializer(GetType(FusionResultsDB))
            m_db = serializer.Deserialize(fusion)
        End Using

        Using triangle As System.IO.Stream = System.IO.File.OpenRead(triangleFusionFilename)
            Dim triangle_serializer As New XmlSerializer(GetType(TriangleFusionResultsDB))
            m_triangle_db = triangle_serializer.Deserialize(triangle)
        End Using
    End Sub

    Public Sub New(ByVal fusionFilename As String, ByVal triangleFusionFilename As String)
        LoadDatabase(fusionFilename, triangleFusionFilename)
    End Sub

    ''' <summary>
    ''' True when the two sources equal the given pair in either order, e.g. (Fool, Magician)
    ''' matches (Magician, Fool).
    ''' </summary>
    Private Function CompareArcana(ByVal source1 As Arcana, ByVal source2 As Arcana, ByVal a1 As Arcana, ByVal a2 As Arcana) As Boolean
        If source1 = a1 And source2 = a2 Then
            Return True
        ElseIf source1 = a2 And source2 = a1 Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Returns the first row whose Arcana1 and Arcana2 equal a1 and a2 in that order. The scan
    ''' starts from the top on each call, so row order decides between duplicate rows.
    ''' </summary>
    Public Function GetNormalFusionResult(ByRef a1 As Arcana, ByRef a2 As Arcana) As Arcana
        For Each fr As FusionResult In m_db.FusionResults
            If fr.Arcana1 = a1 And fr.Arcana2 = a2 Then Return fr.Result
        Next
        Throw New FusionResultNotFound(a1, a2)
    End Function

    ''' <summary>
    ''' Same scan over the triangle table, keyed by the arcana of the intermediate result and that
    ''' of the third persona.
    ''' </summary>
    Public Function GetTriangleFinalFusionResult(ByRef intermediateArcana As Arcana, ByRef thirdPersonaArcana As Arcana) As Arcana
        For Each fr As FusionResult In m_triangle_db.FusionResults
            If fr.Arcana1 = intermediateArcana And fr.Arcana2 = thirdPersonaArcana Then Return fr.Result
        Next
        Throw New FusionResultNotFound(intermediateArcana, thirdPersonaArcana)
    End Function

    ''' <summary>
    ''' Collects every pair of personas whose normal fusion yields p. A pair is kept only when the
    ''' forward rule, applied to it, lands on p by name, so the answer agrees with the forward
    ''' calculation.
    ''' </summary>
    Public Function ReverseFuseNormal(ByVal p As Persona) As List(Of ReverseNormalFusionResult)
        Dim ret As New List(Of ReverseNormalFusionResult)
        Dim nextPersona As Persona = frmMain.Personas.GetNextPersonaInArcana(p)
        If nextPersona Is Nothing Then nextPersona = p
        For Each fr As FusionResult In m_db.FusionResults
            ' Only rows whose result arcana is p's arcana can produce p, and each such row names
            ' the two source arcana whose personas are crossed.
            If fr.Result = p.Arcana Then
                Dim l1 As List(Of Persona) = frmMain.Personas.GetAllPersonasByArcana(fr.Arcana1)
                Dim l2 As List(Of Persona) = frmMain.Personas.GetAllPersonasByArcana(fr.Arcana2)
                For Each p1 As Persona In l1
                    For Each p2 As Persona In l2
                        ' Forward level rule: floor of the mean level plus one, e.g. levels 10 and
                        ' 15 give floor(12.5) + 1 = 13, looked up in the arcana that the pair
                        ' fuses to. A Nothing result means no persona qualifies, and the pair is
                        ' dropped.
                        Dim rp As Persona = frmMain.Personas.GetPersonaByArcanaAndMinLevel(GetNormalFusionResult(p1.Arcana, p2.Arcana), CInt(Math.Floor((p1.Level + p2.Level) / 2)) + 1)
                        If rp IsNot Nothing AndAlso rp.Name = p.Name Then
                            Dim r As New ReverseNormalFusionResult()
                            r.Persona1 = p1
                            r.Persona2 = p2
                            r.Result = p
                            Dim r2 As New ReverseNormalFusionResult()
                            r2.Persona1 = p2
                            r2.Persona2 = p1
                            r2.Result = p
                            ' The structure compares by its three field values, so checking both
                            ' orders keeps a pair found as (A, B) from being added again as (B,
                            ' A).
                            If ret.IndexOf(r) = -1 And ret.IndexOf(r2) = -1 Then ret.Add(r)
                        End If
                    Next
                Next
            End If
        Next
        ' Pairs within p's own arcana are resolved by a different lookup, so they are tried in a
        ' second pass.
        Dim l As List(Of Persona) = frmMain.Personas.GetAllPersonasByArcana(p.Arcana)
        For Each p1 As Persona In l
            For Each p2 As Persona In l
                ' A persona is not paired with itself, and identity here is by name.
                If p1.Name = p2.Name Then
                    Continue For
                End If
                Dim rp As Persona
                ' The pair's level, as the forward calculator computes it. When no same-arcana
                ' result exists, the exception only skips this pair.
                Try
                    rp = frmMain.Personas.GetPersonaBySameArcanaAndMaxLevel(p1, p2, CInt(Math.Floor((p1.Level + p2.Level) / 2)) + 1)
                Catch ex As Personas.NoPersonaFoundException
                    Continue For
                End Try
                If rp.Name = p.Name Then
                    Dim r As New ReverseNormalFusionResult()
                    r.Persona1 = p1
                    r.Persona2 = p2
                    r.Result = p
                    Dim r2 As New ReverseNormalFusionResult()
                    r2.Persona1 = p2
                    r2.Persona2 = p1
                    r2.Result = p
                    If ret.IndexOf(r) = -1 And ret.IndexOf(r2) = -1 Then ret.Add(r)
                End If
            Next
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Raised by both table lookups. It carries the arcana pair that had no row so callers can
    ''' report it.
    ''' </summary>
    Public Class FusionResultNotFound
        Inherits Exception

        Private m_arcana1 As Arcana
        Private m_arcana2 As Arcana
        Public ReadOnly Property Arcana1() As Arcana
            Get
                Return m_arcana1
            End Get
        End Property
        Public ReadOnly Property Arcana2() As Arcana
            Get
                Return m_arcana2
            End Get
        End Property

        Public Sub New(ByVal a1 As Arcana, ByVal a2 As Arcana)
            MyBase.New("GetNormalFusionResult: Can't find record for " & a1.ToString & " + " & a2.ToString)
            m_arcana1 = a1
            m_arcana2 = a2
        End Sub
    End Class

    ''' <summary>
    ''' One reverse-fusion answer: two ingredients and the persona they make. The level and arcana
    ''' properties read straight through to the ingredients and fail if either one is unset.
    ''' </summary>
    Public Structure ReverseNormalFusionResult
        Private m_persona1 As Persona
        Private m_persona2 As Persona
        Private m_result As Persona

        Public Property Persona1() As Persona
            Get
                Return m_persona1
            End Get
            Set(ByVal Value As Persona)
                m_persona1 = Value
            End Set
        End Property
        Public Property Persona2() As Persona
            Get
                Return m_persona2
            End Get
            Set(ByVal Value As Persona)
                m_persona2 = Value
            End Set
        End Property
        Public Property Result() As Persona
            Get
                Return m_result
            End Get
            Set(ByVal Value As Persona)
                m_result = Value
            End Set
        End Property

        Public ReadOnly Property Persona1Level() As Integer
            Get
                Return m_persona1.Level
            End Get
        End Property
        Public ReadOnly Property Persona2Level() As Integer
            Get
                Return m_persona2.Level
            End Get
        End Property
        Public ReadOnly Property Persona1Arcana() As Arcana
            Get
                Return m_persona1.Arcana
            End Get
        End Property
        Public ReadOnly Property Persona2Arcana() As Arcana
            Get
                Return m_persona2.Arcana
            End Get
        End Property
    End Structure
End Class
End Namespace
