''' <summary>
''' The data set the answer sheet report reads; AnsShtReport fills its tblTEMP table.
''' </summary>
Public Class AnsSheetData
    Inherits System.Data.DataSet
End Class
