' Builds both reports as a calling program does and reads the designers' text boxes. Totals are
' compared with the sum's own ToString("N"), so the tests hold in any culture.
Imports RelatoriosFaturacao
Imports Telerik.Reporting.Drawing
Imports Xunit

''' <summary>
''' Each test constructs a report and reads its named text boxes right after New, with nothing
''' rendered, so totals and column layout must already be set by the constructor. Recebimentos
''' builds a RecebimentosPorModoPagProcesso over an empty list so layout depends only on the label
''' text and the two flags, and Cm converts any Unit to centimetres so positions compare in one
''' unit.
''' </summary>
Public Class RelatoriosTests

    Private Shared Function Cm(valor As Unit) As Double
        Return valor.ToUnit(UnitType.Cm).Value
    End Function

    Private Shared Function Recebimentos(nomeLabelEnt As String, mostrarNumProcesso As Boolean, mostraColunaDocumento As Boolean) As RecebimentosPorModoPagProcesso
        Return New RecebimentosPorModoPagProcesso(New List(Of RecebimentosPorModoPagProcesso.Dados), nomeLabelEnt, mostrarNumProcesso, mostraColunaDocumento)
    End Function

    <Fact>
    Public Sub EstatisticaDeVendas_SomaOsQuatroTotaisGerais()
        Dim linhas As New List(Of EstatisticaDeVendas.Dados) From {
            New EstatisticaDeVendas.Dados With {.Quantidade = 2, .Impostos = 1.15, .Descontos = 0.5, .ValorTotal = 10},
            New EstatisticaDeVendas.Dados With {.Quantidade = 3.5, .Impostos = 0.69, .Descontos = 0, .ValorTotal = 6}
        }
        Dim relatorio As New EstatisticaDeVendas(linhas)
        ' Assert.Same requires the report to keep the very list passed in as DataSource.
        Assert.Same(linhas, relatorio.DataSource)
        ' Quantidade 2 + 3.5 must give 5.5, so quantities are summed as doubles rather than
        ' counted as rows.
        Assert.Equal((5.5).ToString("N"), relatorio.txtTotalGeralQt.Value)
        ' The expected IVA is the formatted sum 1.15 + 0.69 itself, so it matches whatever the
        ' double addition yields.
        Assert.Equal((1.15 + 0.69).ToString("N"), relatorio.txtTotalGeralIva.Value)
        Assert.Equal((0.5).ToString("N"), relatorio.txtTotalGeralDescontos.Value)
        Assert.Equal((16.0).ToString("N"), relatorio.txtTotalGeral.Value)
    End Sub

    <Fact>
    Public Sub Recebimentos_SomaOTotalGeral()
        Dim linhas As New List(Of RecebimentosPorModoPagProcesso.Dados) From {
            New RecebimentosPorModoPagProcesso.Dados With {.Total = 10.5},
            New RecebimentosPorModoPagProcesso.Dados With {.Total = 4.25}
        }
        Dim relatorio As New RecebimentosPorModoPagProcesso(linhas, "NIF", True, True)
        Assert.Same(linhas, relatorio.DataSource)
        Assert.Equal((14.75).ToString("N"), relatorio.txtTotalGeral.Value)
    End Sub

    <Fact>
    Public Sub ListaVazia_DaTotaisZero()
        Dim zero = (0.0).ToString("N")
        Dim vendas As New EstatisticaDeVendas(New List(Of EstatisticaDeVendas.Dados))
        ' An empty list must still give formatted zeros in all four totals, not an empty Value.
        Assert.Equal({zero, zero, zero, zero}, {vendas.txtTotalGeralQt.Value, vendas.txtTotalGeralIva.Value, vendas.txtTotalGeralDescontos.Value, vendas.txtTotalGeral.Value})
        Assert.Equal(zero, Recebimentos(Nothing, True, True).txtTotalGeral.Value)
    End Sub

    <Theory>
    <InlineData(Nothing, "NIF")>
    <InlineData("", "NIF")>
    <InlineData("Contribuinte", "Contribuinte")>
    Public Sub CabecalhoDoNif_SoMudaComTexto(nomeLabelEnt As String, esperado As String)
        ' Nothing and the empty string both keep the default header NIF; only non-empty text
        ' replaces it.
        Assert.Equal(esperado, Recebimentos(nomeLabelEnt, True, True).txtNIFEnt.Value)
    End Sub

    <Fact>
    Public Sub ColunaDocumento_MostradaOuEscondida()
        Dim mostrada = Recebimentos(Nothing, True, True)
        Assert.True(mostrada.txtDocumento.Visible AndAlso mostrada.txtFieldDocumento.Visible)
        Assert.Equal("Documento", mostrada.txtDocumento.Value)

        Dim escondida = Recebimentos(Nothing, True, False)
        Assert.False(escondida.txtDocumento.Visible OrElse escondida.txtFieldDocumento.Visible)
        ' A hidden column is also collapsed to zero width, and Processo then starts exactly where
        ' NIF ends; the last argument 6 compares to six decimal places.
        Assert.Equal(0, Cm(escondida.txtDocumento.Width))
        Assert.Equal(0, Cm(escondida.txtFieldDocumento.Width))
        Assert.Equal(Cm(escondida.txtNIFEnt.Right), Cm(escondida.txtProcesso.Left), 6)
        Assert.Equal(Cm(escondida.txtNIFEnt.Right), Cm(escondida.txtFieldProcesso.Left), 6)
    End Sub

    <Fact>
    Public Sub ColunaProcesso_Escondida()
        Dim relatorio = Recebimentos(Nothing, False, True)
        Assert.False(relatorio.txtProcesso.Visible OrElse relatorio.txtFieldProcesso.Visible)
        Assert.Equal(0, Cm(relatorio.txtProcesso.Width))
        Assert.Equal(0, Cm(relatorio.txtFieldProcesso.Width))
    End Sub

    <Theory>
    <InlineData(True, True)>
    <InlineData(True, False)>
    <InlineData(False, True)>
    <InlineData(False, False)>
    Public Sub ColunaNome_ComecaNoFimDoProcesso(mostrarNumProcesso As Boolean, mostraColunaDocumento As Boolean)
        Dim relatorio = Recebimentos(Nothing, mostrarNumProcesso, mostraColunaDocumento)
        ' For every flag pair, Nome's header starts where the Processo header ends, even when
        ' Processo is hidden and zero wide, and its detail field shares that left edge.
        Assert.Equal(Cm(relatorio.txtProcesso.Right), Cm(relatorio.txtNome.Left), 6)
        Assert.Equal(Cm(relatorio.txtNome.Left), Cm(relatorio.txtFieldNome.Left), 6)
        If Not mostrarNumProcesso AndAlso Not mostraColunaDocumento Then
            Assert.Equal(Cm(relatorio.txtNIFEnt.Right), Cm(relatorio.txtNome.Left), 6)
            ' With both columns gone, Nome sits right after NIF at 2.4 cm, checked to two
            ' decimals.
            Assert.Equal(2.4, Cm(relatorio.txtNome.Left), 2)
        End If
    End Sub

End Class
