Partial Class dstOutput
End Class
