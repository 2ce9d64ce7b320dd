Partial Class Details
End Class
