' Typed wrapper around the embedded productwiseSales.rpt layout for the Crystal Reports engine.
' Its section properties return entries of ReportDefinition.Sections by fixed position, so each
' name depends on the order of sections in the layout. The resource properties tell the engine
' which embedded layout to load. All three overridden properties ignore assignments and return
' constants.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel


Public Class productwiseSales
    Inherits ReportClass
  
    ''' <summary>
    ''' The attributes hide these properties from the designer property grid and keep them out of
    ''' designer-generated code. Index 0 is the first section in layout order.
    ''' </summary>
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get

    End Property
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get

    End Property
    ''' <summary>
    ''' The group header is at index 2, between Section2 and Section3. If a section is added to or
    ''' removed from the .rpt file, every later index here shifts.
    ''' </summary>
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get

    End Property
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get

    End Property
    ''' <summary>
    ''' The group footer follows Section3 at index 4, so names and indexes must stay in step with
    ''' the layout.
    ''' </summary>
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get

    End Property
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get

    End Property
    <Browsable(False)> <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get

    End Property

    ''' <summary>
    ''' The setter discards its value, so assigning a different name has no effect and this file
    ''' name is always returned.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "productwiseSales.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always true, and assignments are ignored.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal NewGeneratorValue As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' The qualified name must match the name under which the layout is embedded in the
            ' assembly, or the report cannot find it.
            Return "RESTAURANT_MANAGER.productwiseSales.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
