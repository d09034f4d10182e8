' Stand-in for the Crystal Reports runtime (CrystalDecisions.CrystalReports.Engine): it renders
' nothing. A layout is plain text, one entry a line: "Section <name>", "Parameter <name>" and
' "Table <name>" (the table of the data source that the report shows). Exports are plain text.
Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' In this stub the class cannot be created directly, unlike the real ReportDocument, which can
    ''' be made with New and given a report file through its public Load method; here the layout
    ''' comes only from OpenLayout.
    ''' </summary>
    Public MustInherit Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _reportDefinition As ReportDefinition
        Private _dataDefinition As DataDefinition
        Private _tableName As String
        Private _table As DataTable

        Friend MustOverride Function OpenLayout() As System.IO.Stream

        Private Sub Load()
            If _reportDefinition IsNot Nothing Then Return
            Dim sections As New ReportDefinition()
            Dim data As New DataDefinition()
            Using reader As New System.IO.StreamReader(OpenLayout())
                Dim line As String = reader.ReadLine()
                Do While line IsNot Nothing
                    Dim entry() As String = line.Split(New Char() {" "c}, 2)
                    Select Case entry(0)
                        Case "Section" : sections.Sections.Add(New Section(entry(1)))
                        Case "Parameter" : data.ParameterFields.Add(New ParameterFieldDefinition(entry(1)))
                        Case "Table" : _tableName = entry(1)
                    End Select
                    line = reader.ReadLine()
                Loop
            End Using
            _dataDefinition = data
            _reportDefinition = sections
        End Sub

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Load()
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Load()
                Return _dataDefinition
            End Get
        End Property

        ''' <summary>The report shows the table of the data set that its layout names.</summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Load()
            _table = If(_tableName Is Nothing, Nothing, dataSet.Tables(_tableName))
        End Sub

        Public Sub SetDataSource(ByVal table As DataTable)
            _table = table
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            For Each field As ParameterFieldDefinition In Me.DataDefinition.ParameterFields
                If field.Name = name Then
                    field.Value = val
                    Return
                End If
            Next
            Throw New ArgumentException("The report has no parameter field " & name & ".", "name")
        End Sub

        ''' <summary>Writes each parameter's name and value, then a line for each data row.</summary>
        Public Sub ExportToDisk(ByVal formatType As CrystalDecisions.Shared.ExportFormatType, ByVal fileName As String)
            ' In this stub formatType is ignored, while the real ExportToDisk renders the report
            ' in the chosen format; this stub writes raw parameter values and row fields instead
            ' of the laid-out sections.
            Using writer As New System.IO.StreamWriter(fileName)
                For Each field As ParameterFieldDefinition In Me.DataDefinition.ParameterFields
                    writer.WriteLine(field.Name & ": " & Plain(field.Value))
                Next
                If _table IsNot Nothing Then
                    For Each row As DataRow In _table.Select()
                        writer.WriteLine(String.Join(vbTab, Array.ConvertAll(row.ItemArray, AddressOf Plain)))
                    Next
                End If
            End Using
        End Sub

        Private Shared Function Plain(ByVal value As Object) As String
            Return Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>A report whose layout is embedded in the assembly of its own type.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String

        Friend Overrides Function OpenLayout() As System.IO.Stream
            Dim stream As System.IO.Stream = Me.GetType().Assembly.GetManifestResourceStream(Me.FullResourceName)
            If stream Is Nothing Then
                Throw New System.IO.FileNotFoundException("The report layout " & Me.FullResourceName & " is not embedded in " & Me.GetType().Assembly.GetName().Name & ".")
            End If
            Return stream
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields() As New List(Of ParameterFieldDefinition)
    End Class

    Public Class Section
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String
    End Class

    Public Class ParameterFieldDefinition
        Implements CrystalDecisions.Shared.IParameterField

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String Implements CrystalDecisions.Shared.IParameterField.Name

        Friend Property Value() As Object
    End Class

End Namespace
