Partial Class Database1DataSet1 
End Class
