Imports Telerik.Reporting.Drawing

Partial Public Class RecebimentosPorModoPagProcesso
    Public Sub New(ByVal Data As List(Of Dados), ByVal NomeLabelEnt As String, ByVal MostrarNumProcesso As Boolean, ByVal MostraColunaDocumento As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        ' The grand total is summed here from the list rather than by a report expression; an
        ' empty list gives 0 and Nothing throws.
        Dim Total = Data.Sum(Function(x) x.Total)
        txtTotalGeral.Value = Total.ToString("N")

        DataSource = Data

        ' Nothing or empty keeps the designer's "NIF" header.
        If String.IsNullOrEmpty(NomeLabelEnt) = False Then
            txtNIFEnt.Value = NomeLabelEnt
        End If

        If MostraColunaDocumento = True Then
            txtFieldDocumento.Visible = True
            txtDocumento.Visible = True
            txtDocumento.Value = "Documento"
        Else
            txtFieldDocumento.Visible = False
            txtDocumento.Visible = False
            txtProcesso.Left = txtNIFEnt.Right
            txtFieldProcesso.Left = txtProcesso.Left

            ' Zero width makes Right equal Left, so later columns move left over it.
            txtFieldDocumento.Width = Unit.Cm(0)
            txtDocumento.Width = Unit.Cm(0)
        End If

        If MostrarNumProcesso = True Then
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

        ' Runs in every case: hidden columns have zero width, so txtProcesso.Right is where the
        ' last visible column ends, and the name column starts there.
        txtNome.Left = txtProcesso.Right
        txtFieldNome.Left = txtNome.Left
    End Sub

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
