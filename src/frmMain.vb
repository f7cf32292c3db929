' Builds persona, skill and fusion objects from XML files when the main form loads and exposes
' them through read-only properties. Three buttons each show one other form.
Option Strict On

Public Class frmMain

    ''' <summary>
    ''' Returns Nothing until frmMain_Load has run, and so do Skills and Fusions. Read them only after
    ''' the main form has loaded.
    ''' </summary>
    Public ReadOnly Property Personas() As Combiner.Structures.Personas
        Get
            Return m_personas
        End Get
    End Property

    Public ReadOnly Property Skills() As Combiner.Structures.Skills
        Get
            Return m_skills
        End Get
    End Property

    Public ReadOnly Property Fusions() As Combiner.Structures.Fusions
        Get
            Return m_fusions
        End Get
    End Property

    ''' <summary>
    ''' These backing fields are assigned only in frmMain_Load, and nothing in this form replaces or
    ''' clears them afterward.
    ''' </summary>
    Private m_personas As Combiner.Structures.Personas
    Private m_skills As Combiner.Structures.Skills
    Private m_fusions As Combiner.Structures.Fusions

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The assignments run in order, so if one constructor throws, every field after it stays
        ' Nothing.
        m_personas = New Structures.Personas("personas.xml")
        m_skills = New Structures.Skills("skills.xml")
        ' Fusions is the only one of the three built from two files.
        m_fusions = New Structures.Fusions("fusions.xml", "fusions2.xml")
    End Sub

    Private Sub btnSearchPersonas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchPersonas.Click
        ' Each button only calls Show on an existing name, and this form creates no new form
        ' object.
        formPersonaList.Show()
    End Sub

    Private Sub btnFusionCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFusionCalculator.Click
        formFusion.Show()
    End Sub

    Private Sub btnReverseFusionCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverseFusionCalculator.Click
        formReverseFusion.Show()
    End Sub
End Class
