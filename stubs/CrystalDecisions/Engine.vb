' stand-in: Crystal Reports engine (CrystalDecisions.CrystalReports.Engine). Crystal is a renderer and
' is not rebuilt: a report holds its sections, report objects, formula fields and the DataSet it is
' given, so that the stand-in viewer can show them plainly.
Imports System.Drawing

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Implements IDisposable
        Private ReadOnly m_definition As New ReportDefinition()
        Private ReadOnly m_data As New DataDefinition()
        Private m_source As DataSet

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return m_definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return m_data
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            m_source = dataSet
        End Sub

        Public ReadOnly Property DataSource() As DataSet
            Get
                Return m_source
            End Get
        End Property

        ' 行の選択式: DataView.RowFilter の式。{?パラメータ名.Start} / {?パラメータ名.End} は渡された値に置き換わる
        Public Property RecordSelectionFormula() As String = ""

        ' 閉じる・破棄: 渡された DataSet を手放す
        Public Sub Close()
            m_source = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Private ReadOnly m_objects As New ReportObjects()
        Private ReadOnly m_sections As New List(Of Section)

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return m_objects
            End Get
        End Property

        Public ReadOnly Property Sections() As List(Of Section)
            Get
                Return m_sections
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly m_objects As New ReportObjects()

        ''' <summary>
        ''' Crystal builds sections from a loaded report file, but here each new Section adds itself
        ''' to the given definition and puts every object both in its own ReportObjects and in the
        ''' report-wide one. An object name used twice in one report therefore throws
        ''' ArgumentException from the keyed collection.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal height As Integer, ByVal definition As ReportDefinition, ByVal ParamArray objects As ReportObject())
            Me.Name = name
            Me.Height = height
            definition.Sections.Add(Me)
            For Each o As ReportObject In objects
                m_objects.Add(o)
                definition.ReportObjects.Add(o)
            Next
        End Sub

        Public Property Name() As String
        Public Property Height() As Integer

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return m_objects
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Inherits Collections.ObjectModel.KeyedCollection(Of String, ReportObject)

        Protected Overrides Function GetKeyForItem(ByVal item As ReportObject) As String
            Return item.Name
        End Function
    End Class

    Public Class ObjectFormat
        Public Property EnableSuppress() As Boolean
    End Class

    Public Class ReportObject
        Private ReadOnly m_format As New ObjectFormat()

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name() As String
        Public Property Top() As Integer
        Public Property Left() As Integer
        Public Property Width() As Integer
        Public Property Height() As Integer

        Public ReadOnly Property ObjectFormat() As ObjectFormat
            Get
                Return m_format
            End Get
        End Property
    End Class

    Public Class FieldObject
        Inherits ReportObject

        Public Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property Color() As Color = Color.Black
    End Class

    Public Class LineObject
        Inherits ReportObject

        Public Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property LineColor() As Color = Color.Black
    End Class

    Public Class BoxObject
        Inherits ReportObject

        Public Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property LineColor() As Color = Color.Black
    End Class

    Public Class DataDefinition
        Private ReadOnly m_formulas As New FormulaFieldDefinitions()
        Private ReadOnly m_parameters As New ParameterFieldDefinitions()

        Public ReadOnly Property FormulaFields() As FormulaFieldDefinitions
            Get
                Return m_formulas
            End Get
        End Property

        Public ReadOnly Property ParameterFields() As ParameterFieldDefinitions
            Get
                Return m_parameters
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinitions
        Inherits Collections.ObjectModel.KeyedCollection(Of String, ParameterFieldDefinition)

        Protected Overrides Function GetKeyForItem(ByVal item As ParameterFieldDefinition) As String
            Return item.Name
        End Function
    End Class

    Public Class ParameterFieldDefinition
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name() As String
    End Class

    Public Class FormulaFieldDefinitions
        Inherits Collections.ObjectModel.KeyedCollection(Of String, FormulaFieldDefinition)

        Protected Overrides Function GetKeyForItem(ByVal item As FormulaFieldDefinition) As String
            Return item.Name
        End Function
    End Class

    Public Class FormulaFieldDefinition
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name() As String
        Public Property Text() As String = ""
    End Class

End Namespace
