Partial Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control is declared WithEvents so that Handles clauses elsewhere in the class can bind
    ''' to it. Assigning a new control to one of these fields moves those handlers from the old
    ''' control to the new one. Friend access lets any code in the same assembly reach the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents txtLB001311 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label744 As System.Windows.Forms.Label
    Friend WithEvents txtLB001310 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label745 As System.Windows.Forms.Label
    Friend WithEvents txtLB001309 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents txtLB001308 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents txtLB001307 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLB001306 As Janus.Windows.GridEX.EditControls.EditBox
    ''' <summary>
    ''' The txt prefix covers both NumericEditBox and plain EditBox fields, even within one code
    ''' range, so the declared type, not the name, decides whether a field holds a number or text.
    ''' </summary>
    Friend WithEvents txtLB001305 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label749 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two fields are check boxes, not edit boxes. They are named chk, so code that walks
    ''' fields by the txt prefix will not reach them.
    ''' </summary>
    Friend WithEvents chkLB001303 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkLB001302 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtLB001301 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents cmbLB001404 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001385 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label776 As System.Windows.Forms.Label
    Friend WithEvents txtDB001384 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label775 As System.Windows.Forms.Label
    Friend WithEvents txtDB001383 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label774 As System.Windows.Forms.Label
    Friend WithEvents Label773 As System.Windows.Forms.Label
    Friend WithEvents txtDB001516 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001515 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents txtDB001581 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label781 As System.Windows.Forms.Label
    Friend WithEvents txtDB001601 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label784 As System.Windows.Forms.Label
    Friend WithEvents txtDB001632 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label783 As System.Windows.Forms.Label
    Friend WithEvents txtDB001631 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiTabPageG10 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox63 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents txtDB001775 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents txtDB001774 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label794 As System.Windows.Forms.Label
    Friend WithEvents txtDB001773 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label795 As System.Windows.Forms.Label
    Friend WithEvents txtDB001772 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label796 As System.Windows.Forms.Label
    Friend WithEvents txtDB001771 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox62 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label790 As System.Windows.Forms.Label
    Friend WithEvents txtDB001766 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label789 As System.Windows.Forms.Label
    Friend WithEvents txtDB001765 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label788 As System.Windows.Forms.Label
    Friend WithEvents txtDB001764 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label787 As System.Windows.Forms.Label
    Friend WithEvents txtDB001763 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label785 As System.Windows.Forms.Label
    Friend WithEvents txtDB001762 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label786 As System.Windows.Forms.Label
    Friend WithEvents txtDB001761 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox64 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label798 As System.Windows.Forms.Label
    Friend WithEvents txtDF001912 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDF001914 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label793 As System.Windows.Forms.Label
    Friend WithEvents txtDF001913 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label797 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label here is unqualified and resolves through the imports in effect, while the fields above
    ''' spell out System.Windows.Forms.Label. A change to the imports could make this name resolve
    ''' to a different type or become ambiguous.
    ''' </summary>
    Friend WithEvents Label805 As Label
    Friend WithEvents txtDN001053 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label804 As Label
    Friend WithEvents txtDN001052 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label803 As Label
    Friend WithEvents txtDN001051 As Janus.Windows.GridEX.EditControls.EditBox
End Class
