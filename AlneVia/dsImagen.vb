''' <summary>
''' Typed dataset of the profile image handed to the report: imagenes holds the bitmap bytes.
''' </summary>
Public Class dsImagen
    Inherits DataSet

    ''' <summary>
    ''' Created with the dataset and added in the constructor, so imagenes always returns the same
    ''' table, held in Tables under the name "imagenes".
    ''' </summary>
    Private tablaimagenes As New imagenesDataTable

    Public Sub New()
        Tables.Add(tablaimagenes)
    End Sub

    Public ReadOnly Property imagenes() As imagenesDataTable
        Get
            Return tablaimagenes
        End Get
    End Property

    Public Class imagenesDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "imagenes"
            ' The only column holds raw bytes; cmdInforme_Click stores the profile chart there
            ' after saving it as a bitmap.
            Columns.Add("imagen", GetType(Byte()))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As imagenesRow
            Get
                ' The cast holds because NewRowFromBuilder builds each row of this table as an
                ' imagenesRow.
                Return CType(Rows(index), imagenesRow)
            End Get
        End Property

        Public Function NewimagenesRow() As imagenesRow
            ' The row comes back detached, and it joins the table only through AddimagenesRow.
            Return CType(NewRow(), imagenesRow)
        End Function

        Public Sub AddimagenesRow(ByVal row As imagenesRow)
            Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New imagenesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(imagenesRow)
        End Function
    End Class

    Public Class imagenesRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property imagen() As Byte()
            Get
                ' A row whose imagen was never set holds DBNull, and CType to Byte() then throws.
                Return CType(Me("imagen"), Byte())
            End Get
            Set(ByVal value As Byte())
                Me("imagen") = value
            End Set
        End Property
    End Class
End Class
