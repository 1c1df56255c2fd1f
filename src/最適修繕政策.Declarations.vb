Partial Class 最適修繕政策
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numbered set of Select, Insert, Update and Delete commands is declared WithEvents, so
    ''' methods in the partial class can handle their events with a Handles clause; every field here
    ''' stays Nothing until code assigns it.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbCommand or data adapter can only reach the database once it has a connection such as
    ''' this one set on it.
    ''' </summary>
    Friend WithEvents Dc最適 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Db劣化 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db工法 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Because these controls are WithEvents fields, their CheckedChanged and Click events can be
    ''' bound to methods by Handles.
    ''' </summary>
    Friend WithEvents rb補修工法選択 As System.Windows.Forms.RadioButton
    Friend WithEvents bt選択 As System.Windows.Forms.Button
    Friend WithEvents rb事後 As System.Windows.Forms.RadioButton
    Friend WithEvents rb予防 As System.Windows.Forms.RadioButton
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db7グループ As System.Data.OleDb.OleDbDataAdapter
End Class
