Imports Optiview.BrirobexDataset
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Class BrirobexDataset
  
End Class
