' Stand-in for the host's sibling library ProductLibrary, written for this project: the product
' table and the editable grid of a document's lines, with only the members that
' DocumentSupplierLibrary uses.

Namespace ProductLibrary.Rules.Setting
    Public Module Common
        Public EntityName As String = "ProductLibrary"
    End Module
End Namespace

Namespace ProductLibrary.Data
    Public Class Product
        Public Class ProductDataTable
            Inherits DataTable
            Implements IEnumerable

            Public ReadOnly Property IdColumn As DataColumn = Columns.Add("Id", GetType(Long))
            Public ReadOnly Property CodeColumn As DataColumn = Columns.Add("Code", GetType(String))
            Public ReadOnly Property DescriptionColumn As DataColumn = Columns.Add("Description", GetType(String))
            Public ReadOnly Property IvaColumn As DataColumn = Columns.Add("Iva", GetType(Short))
            Public ReadOnly Property PriceColumn As DataColumn = Columns.Add("Price", GetType(Double))
            Public ReadOnly Property QuantityColumn As DataColumn = Columns.Add("Quantity", GetType(Single))
            Public ReadOnly Property TotalColumn As DataColumn = Columns.Add("Total", GetType(Double))
            Public ReadOnly Property TotalIvaColumn As DataColumn = Columns.Add("TotalIva", GetType(Double))

            Public Function NewProductRow() As ProductRow
                Return CType(NewRow(), ProductRow)
            End Function

            Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
                Return Rows.GetEnumerator()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ProductRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Type
                Return GetType(ProductRow)
            End Function
        End Class

        Public Class ProductRow
            Inherits DataRow
            Friend Sub New(ByVal builder As DataRowBuilder)
                MyBase.New(builder)
            End Sub
            Public Property Id As Long
                Get
                    Return CLng(Me("Id"))
                End Get
                Set(ByVal value As Long)
                    Me("Id") = value
                End Set
            End Property
            Public Property Code As String
                Get
                    Return Me("Code").ToString()
                End Get
                Set(ByVal value As String)
                    Me("Code") = value
                End Set
            End Property
            Public Property Description As String
                Get
                    Return Me("Description").ToString()
                End Get
                Set(ByVal value As String)
                    Me("Description") = value
                End Set
            End Property
            Public Property Iva As Short
                Get
                    Return CShort(Me("Iva"))
                End Get
                Set(ByVal value As Short)
                    Me("Iva") = value
                End Set
            End Property
            Public Property Price As Double
                Get
                    Return CDbl(Me("Price"))
                End Get
                Set(ByVal value As Double)
                    Me("Price") = value
                End Set
            End Property
            Public Property Quantity As Single
                Get
                    Return CSng(Me("Quantity"))
                End Get
                Set(ByVal value As Single)
                    Me("Quantity") = value
                End Set
            End Property
            Public Property Total As Double
                Get
                    Return CDbl(Me("Total"))
                End Get
                Set(ByVal value As Double)
                    Me("Total") = value
                End Set
            End Property
            Public Property TotalIva As Double
                Get
                    Return CDbl(Me("TotalIva"))
                End Get
                Set(ByVal value As Double)
                    Me("TotalIva") = value
                End Set
            End Property
        End Class
    End Class
End Namespace

Namespace ProductLibrary.Controls
    ''' <summary>
    ''' The editable lines of a document. Total and TotalIva follow the price, quantity and IVA of
    ''' each line.
    ''' </summary>
    Public Class DataGridView
        Inherits System.Windows.Forms.DataGridView

        Public IdSupplier As Long

        Public Sub New()
            DataSource = New Data.Product.ProductDataTable
        End Sub

        Public Property CellsBackColor As Color
            Get
                Return DefaultCellStyle.BackColor
            End Get
            Set(ByVal value As Color)
                DefaultCellStyle.BackColor = value
            End Set
        End Property

        Public Shadows Property DataSource As Data.Product.ProductDataTable
            Get
                Return CType(MyBase.DataSource, Data.Product.ProductDataTable)
            End Get
            Set(ByVal value As Data.Product.ProductDataTable)
                ' Assigning Nothing to this DataSource throws at AddHandler, unlike the DataSource
                ' of System.Windows.Forms.DataGridView, which accepts null and clears the grid;
                ' this property also takes only a ProductDataTable, where the base property
                ' accepts any list source.
                AddHandler value.ColumnChanged, AddressOf Line_Changed
                MyBase.DataSource = value
            End Set
        End Property

        Private Sub Line_Changed(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
            Select Case e.Column.ColumnName
                Case "Price", "Quantity", "Iva"
                    Dim row As Data.Product.ProductRow = CType(e.Row, Data.Product.ProductRow)
                    If row.IsNull("Price") OrElse row.IsNull("Quantity") Then Exit Sub
                    row.Total = row.Price * row.Quantity
                    row.TotalIva = row.Total * (If(row.IsNull("Iva"), 0, row.Iva) / 100 + 1)
            End Select
        End Sub
    End Class
End Namespace
