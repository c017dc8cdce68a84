Partial Class slotsDataSet1
End Class
