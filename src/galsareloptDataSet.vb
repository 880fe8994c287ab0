Partial Class galsareloptDataSet
End Class
