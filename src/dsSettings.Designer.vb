Option Strict Off
Option Explicit On

'''<summary>
'''The store's settings, read by name through dsSettingsTableAdapters.Nop_SettingTableAdapter.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''The Nop_Setting table: SettingID, Name, Value and Description, as dsProduct defines it.
    '''</summary>
    <Global.System.Serializable()> _
    Public Class Nop_SettingDataTable
        Inherits dsProduct.Nop_SettingDataTable
    End Class
End Class
