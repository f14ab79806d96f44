' Builds the sales report from a list of rows: the designer layout is created, the list becomes
' the data source for the group, detail and subtotal expressions, and the grand totals are summed
' here and written as text into the report footer.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class EstatisticaDeVendas
    Inherits Telerik.Reporting.Report

    Public Sub New(Data As List(Of Dados))
        InitializeComponent()
        ' Replaces the designer's ObjectDataSource1, so every Fields expression reads Dados
        ' properties by name.
        DataSource = Data
        ' Each total is a plain LINQ sum formatted with "N" (two decimals, current culture);
        ' quantities 2 and 3.5 give "5.50", and an empty list gives "0.00".
        txtTotalGeralQt.Value = Data.Sum(Function(x) x.Quantidade).ToString("N")
        txtTotalGeralIva.Value = Data.Sum(Function(x) x.Impostos).ToString("N")
        txtTotalGeralDescontos.Value = Data.Sum(Function(x) x.Descontos).ToString("N")
        txtTotalGeral.Value = Data.Sum(Function(x) x.ValorTotal).ToString("N")
    End Sub

    ''' <summary>
    ''' Renaming these properties breaks the designer expressions that refer to them.
    ''' </summary>
    Public Class Dados
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property Titulo As String
        Public Property ValorTotal As Double
        Public Property Impostos As Double
        Public Property DescricaoGrupo As String
        Public Property DescricaoLinha As String
        Public Property Quantidade As Double
        Public Property DataInicial As String
        Public Property DataFinal As String
        Public Property NomeMes As String
        Public Property CodAgrupar As String
        Public Property Descontos As Double
    End Class

End Class
