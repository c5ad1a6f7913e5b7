Partial Public Class Insurance_InsReimbursment
    Inherits Page

    Protected Span1, Span2, Span3, Span4, Span6, AppSearch, SearchListDiv As HtmlGenericControl
    Protected txtFDate, txtTDate, txt_ptno, txtpatientname, txtBillno As HtmlInputText
    Protected hidTPACode, hidInsCode, hdnDateMode, hdnPeriodRange As HtmlInputHidden
    Protected btnClear, btnSearch0, btnrptclear As HtmlInputButton
    Protected UpdatePanel1, UpdatePanelFooter As UpdatePanel
    Protected divLoadMessage As UpdateProgress

End Class
