Partial Class plukscanDataSet
    Partial Class plukscanDataTable

        ''' <summary>
        ''' An empty text given for a date, as berekentijd gives stoptijd before it fills in the
        ''' previous scan, leaves the date empty. Windows' grid converts that text itself; Mono's
        ''' grid hands it to the table as it is.
        ''' </summary>
        Protected Overrides Sub OnColumnChanging(ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If e.Column.DataType Is GetType(Date) AndAlso "".Equals(e.ProposedValue) Then e.ProposedValue = Global.System.DBNull.Value
            MyBase.OnColumnChanging(e)
        End Sub
    End Class
End Class
