Partial Class plukscanDataSet
End Class
