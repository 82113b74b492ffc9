Partial Class ZaiKanjoKamokuData

End Class
