''' <summary>
''' Implementa um compara-comparador (IComparer) para dados de
''' formulários tabulares, como, por exemplo, itens de ListView.
''' </summary>
Friend Class ListViewComparer
    Implements IComparer
    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder

    ''' <summary>
    ''' Construtor da classe. Inicializa número de coluna e ordem de
    ''' classificação (sort order) para os dados do formulário.
    ''' </summary>
    Public Sub New(ByVal column_number As Integer, _
                   ByVal sort_order As SortOrder)
        ' Inicializar variáveis.
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
    End Sub

    ''' <summary>
    ''' Afere se x é maior, menor ou igual a y, de acordo com o tipo
    ''' de dado (number, date ou string) na coluna de classificação.
    ''' </summary>
    ''' <param name="x">object ListViewItem</param>
    ''' <param name="y">object ListViewItem</param>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
    Implements IComparer.Compare
        ' Both arguments must be ListViewItem, because DirectCast throws InvalidCastException for
        ' anything else.
        Dim item_x As ListViewItem = DirectCast(x, ListViewItem)
        Dim item_y As ListViewItem = DirectCast(y, ListViewItem)

        ' Obter valores de string.
        Dim string_x As String
        ' Column indexes are zero-based and SubItems(0) is the item's own text, so Count <= column
        ' means the row has no cell there, and it sorts as an empty string.
        If item_x.SubItems.Count <= m_ColumnNumber Then
            string_x = ""
        Else
            string_x = item_x.SubItems(m_ColumnNumber).Text
        End If

        Dim string_y As String
        If item_y.SubItems.Count <= m_ColumnNumber Then
            string_y = ""
        Else
            string_y = item_y.SubItems(m_ColumnNumber).Text
        End If

        ' Comparar os de uma forma que tenha sentido.
        If m_SortOrder = SortOrder.Ascending Then

            ' é valor numérico?
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                ' Numbers are tried before dates, and both cells must qualify; otherwise the pair
                ' compares as text, so "10" and "9" order as 9, 10 only when both parse.
                Dim x_val As Double = CDbl(string_x)
                Dim y_val As Double = CDbl(string_y)
                Return x_val.CompareTo(y_val)
            ElseIf IsDate(string_x) And IsDate(string_y) Then
                Dim x_date As Date = Date.Parse(string_x)
                Dim y_date As Date = Date.Parse(string_y)
                Return x_date.CompareTo(y_date)

            Else
                ' String.Compare here uses the current culture.
                Return String.Compare(string_x, string_y)
            End If

        Else
            ' ordem decrescente
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                ' Descending order swaps the operands instead of negating the result.
                Dim x_val As Double = CDbl(string_y)
                Dim y_val As Double = CDbl(string_x)
                Return x_val.CompareTo(y_val)
            ElseIf IsDate(string_x) And IsDate(string_y) Then
                Dim x_date As Date = Date.Parse(string_y)
                Dim y_date As Date = Date.Parse(string_x)
                Return x_date.CompareTo(y_date)

            Else
                Return String.Compare(string_y, string_x) ' inverter ordem!!!
            End If

        End If

    End Function

End Class

''' <summary>
''' The column sorter the lists start with: column 0, ascending.
''' </summary>
Friend Class ListViewColumnSorter
    Inherits ListViewComparer
    Public Sub New()
        MyBase.New(0, SortOrder.Ascending)
    End Sub
End Class
