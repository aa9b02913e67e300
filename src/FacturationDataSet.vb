Partial Class FacturationDataSet


End Class
