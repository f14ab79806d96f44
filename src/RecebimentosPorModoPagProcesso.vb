' Builds the payment report from a list of rows. The constructor sums the grand total in code and
' binds the list as the data source. It then hides the document and process columns as the flags
' ask, shifting later columns left so no gap remains.
Imports Telerik.Reporting
Imports Telerik.Reporting.Charting
Imports Telerik.Reporting.Drawing


Public Partial Class RecebimentosPorModoPagProcesso
	Inherits Telerik.Reporting.Report
	Public Sub New(Data As List(Of Dados), NomeLabelEnt As String, MostrarNumProcesso As Boolean, MostraColunaDocumento As Boolean)
        InitializeComponent()
        ' The grand total is summed here rather than by an expression. An empty list gives 0, and
        ' "N" uses the current culture with two decimals, so 10.5 and 4.25 show as 14.75.
        txtTotalGeral.Value = Data.Sum(Function(x) x.Total).ToString("N")


        Me.DataSource = Data
        If Not String.IsNullOrEmpty(NomeLabelEnt) Then
            txtNIFEnt.Value = NomeLabelEnt
        End If

        If MostraColunaDocumento Then
            txtFieldDocumento.Visible = True
            txtDocumento.Visible = True
            txtDocumento.Value = "Documento"
        Else
            txtFieldDocumento.Visible = False
            txtDocumento.Visible = False
            ' With the document column gone, the process column starts at the tax-number column's
            ' right edge.
            txtProcesso.Left = txtNIFEnt.Right
            txtFieldProcesso.Left = txtProcesso.Left
            txtFieldDocumento.Width = Unit.Cm(0)
            txtDocumento.Width = Unit.Cm(0)
        End If


        If MostrarNumProcesso Then
            txtFieldProcesso.Visible = True
            txtProcesso.Visible = True
        Else
            txtFieldProcesso.Visible = False
            txtProcesso.Visible = False
            txtNome.Left = txtDocumento.Right
            txtFieldNome.Left = txtNome.Left
            txtFieldProcesso.Width = Unit.Cm(0)
            txtProcesso.Width = Unit.Cm(0)
        End If
        ' This runs in every case. A hidden process column has zero width, so with both columns
        ' hidden the name column starts at about 2.4 cm.
        txtNome.Left = txtProcesso.Right
        txtFieldNome.Left = txtNome.Left


    End Sub
    ''' <summary>
    ''' Each row is one payment, and the grouping key, subtotals and header texts are all read from
    ''' these properties.
    ''' </summary>
    Public Class Dados
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property Titulo As String
        Public Property Total As Double
        Public Property DataDoc As String
        Public Property Nif As String
        Public Property NomeCliente As String
        Public Property ModoPag As String
        Public Property DataInicial As String
        Public Property DataFinal As String
        Public Property IdUtilizador As Integer
        Public Property NomeUtilizador As String
        Public Property CodAgrupar As String
        Public Property Processo As String
        Public Property Documento As String
    End Class
End Class
