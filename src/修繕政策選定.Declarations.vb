' Declares one designer-managed OLE DB delete command field for the 修繕政策選定 form.
Imports ADOX
Partial Public Class 修繕政策選定
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this command's events.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand

#End Region

End Class
