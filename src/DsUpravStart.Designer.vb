'''<summary>
'''The typed dataset of Ostatni: the same table TabStart1 of StartTD.mdb as dsStart.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsUpravStart
    Inherits dsStart
End Class
