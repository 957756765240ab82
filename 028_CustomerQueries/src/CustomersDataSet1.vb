Partial Class CustomersDataSet1
End Class
