' Stand-in for Crystal Reports for .NET (CrystalDecisions.*), a report renderer that can't be had
' here. A report's layout is a plain text resource (the .rpt the report class names): a line
' "DSN=<name>", a line holding the SELECT that reads the report's work table, and one
' "Formula=<name>" line for each formula field. CrystalReportViewer shows the title, the formula
' texts and the rows that the SELECT returns; nothing is laid out or printed.
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Odbc

Namespace CrystalDecisions.Shared
    ''' <summary>
    ''' Has no members, unlike Crystal's ExportOptions, which carries the export format and
    ''' destination settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Always empty in this stub, since the text layout defines no sections; in Crystal this
        ''' list holds the report's sections as they are laid out.
        ''' </summary>
        Public ReadOnly Sections As New List(Of Section)
    End Class

    Public Class FormulaFieldDefinition
        Public ReadOnly Name As String
        ''' <summary>
        ''' Starts empty and holds only what a caller assigns, because the layout names formulas
        ''' without their text; in Crystal a formula's Text holds the formula stored in the report.
        ''' </summary>
        Public Text As String = ""
        Public Sub New(ByVal strName As String)
            Name = strName
        End Sub
    End Class

    Public Class FormulaFieldDefinitions
        Inherits List(Of FormulaFieldDefinition)

        ''' <summary>Like Crystal, a name that the layout does not define throws.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal strName As String) As FormulaFieldDefinition
            Get
                For Each ffd As FormulaFieldDefinition In Me
                    If String.Equals(ffd.Name, strName, StringComparison.OrdinalIgnoreCase) Then Return ffd
                Next
                Throw New ArgumentException("Invalid field name: " & strName)
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly FormulaFields As New FormulaFieldDefinitions
    End Class

    Public Class SummaryInfo
        Public ReportTitle As String = ""
    End Class

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly objDataDefinition As New DataDefinition
        Private ReadOnly objSummaryInfo As New SummaryInfo
        Private ReadOnly objReportDefinition As New ReportDefinition
        Private blnLoaded As Boolean
        Private strDSN As String = ""
        Private strSelect As String = ""
        Private strUser As String = ""
        Private strPassword As String = ""

        ''' <summary>Reads a layout: the DSN, the SELECT and the formula names.</summary>
        Public Sub Load(ByVal stmLayout As IO.Stream)
            blnLoaded = True
            objDataDefinition.FormulaFields.Clear()
            Using rdr As New IO.StreamReader(stmLayout)
                Do While rdr.Peek() >= 0
                    Dim strLine As String = rdr.ReadLine().Trim()
                    If strLine.StartsWith("DSN=", StringComparison.OrdinalIgnoreCase) Then
                        strDSN = strLine.Substring(4)
                    ElseIf strLine.StartsWith("Formula=", StringComparison.OrdinalIgnoreCase) Then
                        objDataDefinition.FormulaFields.Add(New FormulaFieldDefinition(strLine.Substring(8)))
                    ElseIf strLine.Length > 0 Then
                        strSelect = (strSelect & " " & strLine).Trim()
                    End If
                Loop
            End Using
        End Sub

        Protected Overridable Sub EnsureLoaded()
            blnLoaded = True
        End Sub

        Protected ReadOnly Property IsLoaded() As Boolean
            Get
                Return blnLoaded
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                EnsureLoaded()
                Return objDataDefinition
            End Get
        End Property

        Public ReadOnly Property SummaryInfo() As SummaryInfo
            Get
                Return objSummaryInfo
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return objReportDefinition
            End Get
        End Property

        ''' <summary>
        ''' Only kept for the ODBC connection string that GetRows builds; unlike Crystal, no table's
        ''' connection info is changed.
        ''' </summary>
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String)
            strUser = user
            strPassword = password
        End Sub

        ''' <summary>The rows of the report's work table, read through its DSN.</summary>
        Public Function GetRows() As DataTable
            EnsureLoaded()
            Dim dtRows As New DataTable
            If strSelect.Length > 0 Then
                Using conn As New OdbcConnection("DSN=" & strDSN & ";UID=" & strUser & ";PWD=" & strPassword)
                    conn.Open()
                    Using adp As New OdbcDataAdapter(strSelect, conn)
                        adp.Fill(dtRows)
                    End Using
                End Using
            End If
            Return dtRows
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String = ""
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String = ""

        ''' <summary>The layout is the resource FullResourceName in the report class's assembly.</summary>
        Protected Overrides Sub EnsureLoaded()
            If Not IsLoaded Then
                Dim stm As IO.Stream = Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
                If stm Is Nothing Then Throw New IO.FileNotFoundException("Report layout not found: " & FullResourceName)
                Load(stm)
            End If
        End Sub
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        ''' <summary>
        ''' A formula made only of string literals and Chr(n) joined by &amp; is shown as the text
        ''' it gives, a doubled quote in a literal as one; any other formula as it is written.
        ''' </summary>
        Public Shared Function FormulaText(ByVal strFormula As String) As String
            Dim sbText As New System.Text.StringBuilder
            Dim intAt As Integer = 0
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(strFormula, "'((?:[^']|'')*)'|""((?:[^""]|"""")*)""|Chr\((\d+)\)|&|\s+")
                If m.Index <> intAt Then Return strFormula
                intAt = m.Index + m.Length
                If m.Groups(3).Success Then
                    sbText.Append(ChrW(CInt(m.Groups(3).Value)))
                Else
                    sbText.Append(m.Groups(1).Value.Replace("''", "'")).Append(m.Groups(2).Value.Replace("""""", """"))
                End If
            Next
            If intAt <> strFormula.Length Then Return strFormula
            Return sbText.ToString().Replace(vbCr, Environment.NewLine)
        End Function

        Private objReportSource As Object
        ''' <summary>
        ''' Kept but never read in this stub, unlike Crystal's viewer, where it picks which view is
        ''' shown.
        ''' </summary>
        Public ActiveViewIndex As Integer = -1
        Public ReadOnly lblTitle As New Label
        Public ReadOnly txtFormulas As New TextBox
        Public ReadOnly grdRows As New DataGridView

        Public Sub New()
            lblTitle.Dock = DockStyle.Top
            lblTitle.Height = 28
            lblTitle.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            txtFormulas.Dock = DockStyle.Top
            txtFormulas.Multiline = True
            txtFormulas.ReadOnly = True
            txtFormulas.ScrollBars = ScrollBars.Vertical
            txtFormulas.Height = 110
            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            grdRows.AllowUserToAddRows = False
            Me.Controls.Add(grdRows)
            Me.Controls.Add(txtFormulas)
            Me.Controls.Add(lblTitle)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return objReportSource
            End Get
            Set(ByVal Value As Object)
                objReportSource = Value
                Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                ' Anything that isn't a ReportDocument, such as a file path, blanks the viewer
                ' here, while Crystal's viewer loads a report from a path string.
                If rpt Is Nothing Then
                    lblTitle.Text = ""
                    txtFormulas.Text = ""
                    grdRows.DataSource = Nothing
                Else
                    lblTitle.Text = rpt.SummaryInfo.ReportTitle
                    Dim sbText As New Text.StringBuilder
                    For Each ffd As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition In rpt.DataDefinition.FormulaFields
                        sbText.Append(ffd.Name).Append(": ").Append(FormulaText(ffd.Text)).Append(Environment.NewLine)
                    Next
                    txtFormulas.Text = sbText.ToString()
                    grdRows.DataSource = rpt.GetRows()
                End If
            End Set
        End Property
    End Class

End Namespace
