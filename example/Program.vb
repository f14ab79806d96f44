' Builds both reports as a calling program would and prints the text boxes that each section holds,
' so the grand totals and the shifted columns can be read off.
Imports RelatoriosFaturacao
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Main fills two in-memory lists, hands each to a report constructor and passes the built report
''' to Mostrar, which prints every section in Report.Items and calls Escrever on its items; Escrever
''' recurses through each item's Items, printing text boxes at any depth.
''' </summary>
Module Program
    Sub Main()
        Dim vendas As New List(Of EstatisticaDeVendas.Dados) From {
            New EstatisticaDeVendas.Dados With {.DescricaoGrupo = "Propinas", .CodAgrupar = "01", .DescricaoLinha = "Mensalidade", .Quantidade = 2, .Impostos = 4.6, .Descontos = 1, .ValorTotal = 23.6},
            New EstatisticaDeVendas.Dados With {.DescricaoGrupo = "Propinas", .CodAgrupar = "01", .DescricaoLinha = "Inscrição", .Quantidade = 1, .Impostos = 2.3, .Descontos = 0, .ValorTotal = 12.3},
            New EstatisticaDeVendas.Dados With {.DescricaoGrupo = "Material", .CodAgrupar = "02", .DescricaoLinha = "Cadernos", .Quantidade = 3.5, .Impostos = 0.8, .Descontos = 0.5, .ValorTotal = 7.3}
        }
        Mostrar(New EstatisticaDeVendas(vendas))

        Dim recebimentos As New List(Of RecebimentosPorModoPagProcesso.Dados) From {
            New RecebimentosPorModoPagProcesso.Dados With {.ModoPag = "Numerário", .CodAgrupar = "NU", .Nif = "123456789", .NomeCliente = "Ana", .Processo = "P1", .Documento = "FR 1", .Total = 10.5},
            New RecebimentosPorModoPagProcesso.Dados With {.ModoPag = "Multibanco", .CodAgrupar = "MB", .Nif = "987654321", .NomeCliente = "Rui", .Processo = "P2", .Documento = "FR 2", .Total = 4.25}
        }
        ' The second call passes an empty label and False for both flags, so its header reads NIF
        ' and the Processo and Documento columns print hidden with zero width, to set beside the
        ' first call's output.
        Mostrar(New RecebimentosPorModoPagProcesso(recebimentos, "Contribuinte", True, True))
        Mostrar(New RecebimentosPorModoPagProcesso(recebimentos, "", False, False))
    End Sub

    Sub Mostrar(relatorio As Report)
        Console.WriteLine($"== {relatorio.GetType().Name}")
        For Each seccao In relatorio.Items
            Console.WriteLine(seccao.Name)
            Escrever(seccao.Items)
        Next
        Console.WriteLine()
    End Sub

    Sub Escrever(itens As List(Of ReportItemBase))
        For Each item In itens
            If TypeOf item Is TextBox Then
                Dim caixa As TextBox = item
                ' Positions are converted to centimetres whatever unit a designer used;
                ' Value?.Trim() prints an empty cell when a box has no Value.
                Console.WriteLine($"  {caixa.Name,-22} left {caixa.Left.ToUnit(UnitType.Cm).Value,6:0.00} cm  width {caixa.Width.ToUnit(UnitType.Cm).Value,6:0.00} cm  visible {caixa.Visible,-5}  {caixa.Value?.Trim()}")
            End If
            ' Every item is recursed into, not only text boxes, since any item can hold children.
            Escrever(item.Items)
        Next
    End Sub
End Module
