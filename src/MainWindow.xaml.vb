Imports System.Data

Class MainWindow
    Private Sub MainWindow_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded

    End Sub
    Public Sub New()

        ' Llamada necesaria por el diseñador.
        InitializeComponent()
        Dim dataSet As New DataSet
        ' The grid's binding path tabla1 must match this table name.
        dataSet.Tables.Add("tabla1")
        dataSet.Tables(0).Columns.Add("Columna1")
        dataSet.Tables(0).Columns.Add("Columna2")
        dataSet.Tables(0).Columns.Add("Columna3")
        dataSet.Tables(0).Columns.Add("Columna4")
        ' Inclusive bounds give 21 rows, numbered 0 to 20.
        For i As Integer = 0 To 20
            dataSet.Tables(0).Rows.Add(i.ToString, "prueba", i.ToString, "prueba")
        Next
        ' Rows start Unchanged, so only later edits count as changes.
        dataSet.AcceptChanges()
        Me.DataContext = dataSet
        ' Insertar el código de inicialización después de la llamada a InitializeComponent().

    End Sub
End Class
