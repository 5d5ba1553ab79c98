''' <summary>
''' Typed dataset of the results: seccion1a holds one row for each dimension, shown by
''' grdResultados and by the report.
''' </summary>
Public Class dsResultados
    Inherits DataSet

    ''' <summary>
    ''' Created with the dataset and added in the constructor, so seccion1a always returns the same
    ''' table, held in Tables as "seccion1a".
    ''' </summary>
    Private tablaseccion1a As New seccion1aDataTable

    Public Sub New()
        Tables.Add(tablaseccion1a)
    End Sub

    Public ReadOnly Property seccion1a() As seccion1aDataTable
        Get
            Return tablaseccion1a
        End Get
    End Property

    Public Class seccion1aDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "seccion1a"
            ' All four columns are text. pdt is copied from a score text box, pestandar and
            ' pdimensiones are the two fields of getBaremo's result, and gestionarGrafica turns
            ' pestandar back into a number with CInt.
            For Each columna As String In New String() {"dimensiones", "pdt", "pestandar", "pdimensiones"}
                Columns.Add(columna, GetType(String))
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As seccion1aRow
            Get
                ' Indexes 0 to 7 exist only after cmdCalcular_Click has added its eight rows, and
                ' index i holds the i-th dimension.
                Return CType(Rows(index), seccion1aRow)
            End Get
        End Property

        Public Function Newseccion1aRow() As seccion1aRow
            ' The row is detached, with every field DBNull until it is set.
            Return CType(NewRow(), seccion1aRow)
        End Function

        Public Sub Addseccion1aRow(ByVal row As seccion1aRow)
            Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow return a seccion1aRow, which the casts in Item and Newseccion1aRow
            ' need.
            Return New seccion1aRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(seccion1aRow)
        End Function
    End Class

    Public Class seccion1aRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property dimensiones() As String
            Get
                ' CStr throws on DBNull, so each getter works only after its field has been
                ' written.
                Return CStr(Me("dimensiones"))
            End Get
            Set(ByVal value As String)
                Me("dimensiones") = value
            End Set
        End Property

        Public Property pdt() As String
            Get
                Return CStr(Me("pdt"))
            End Get
            Set(ByVal value As String)
                Me("pdt") = value
            End Set
        End Property

        Public Property pestandar() As String
            Get
                Return CStr(Me("pestandar"))
            End Get
            Set(ByVal value As String)
                Me("pestandar") = value
            End Set
        End Property

        Public Property pdimensiones() As String
            Get
                Return CStr(Me("pdimensiones"))
            End Get
            Set(ByVal value As String)
                Me("pdimensiones") = value
            End Set
        End Property
    End Class
End Class
