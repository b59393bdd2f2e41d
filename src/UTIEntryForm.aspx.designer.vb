Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page

    '''<summary>
    '''labRes6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents labRes6 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''txtLabDate7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabDate7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtLabDate7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtLabDate7 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtLabTLC7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabTLC7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineRE7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineRE7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineCS7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineCS7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtBloodCS7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtBloodCS7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''labRes7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents labRes7 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''txtLabDate8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabDate8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtLabDate8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtLabDate8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtLabTLC8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabTLC8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineRE8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineRE8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineCS8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineCS8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtBloodCS8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtBloodCS8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''labRes8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents labRes8 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''txtLabDate9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabDate9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtLabDate9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtLabDate9 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtLabTLC9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabTLC9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineRE9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineRE9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineCS9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineCS9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtBloodCS9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtBloodCS9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''labRes9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents labRes9 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''txtLabDate10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabDate10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtLabDate10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtLabDate10 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtLabTLC10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLabTLC10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineRE10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineRE10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtUrineCS10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUrineCS10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtBloodCS10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtBloodCS10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''labRes10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents labRes10 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''txtDM control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDM As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtAnyOther control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAnyOther As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtReCatheter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtReCatheter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPrevHistory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPrevHistory As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtProlongStay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtProlongStay As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtName1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName9 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart9 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop9 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays9 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtName10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtName10 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStart10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStart10 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStop10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStop10 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDays10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDays10 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPatOutcome control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPatOutcome As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''tabs control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabs As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RptItemDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RptItemDetails As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''btnView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnView As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''btnSave control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSave As Global.System.Web.UI.HtmlControls.HtmlInputButton

End Class
