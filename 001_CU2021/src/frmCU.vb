' Declares, as fields of the form, the Janus and Windows Forms controls for a block of combo
' boxes, text and numeric edit boxes, labels and one group box, with no logic of its own. Each
' field is Friend and WithEvents, so any code in the same assembly can reach the control, and
' methods marked with Handles on these fields are hooked to whichever instance the field holds.
' The Imports lets the class name GridEX types in short form, though the declarations here spell
' them out in full.
Imports Janus.Windows.GridEX
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every field starts as Nothing, and reading a property through one before it holds a control
    ''' throws a NullReferenceException, so the code that creates and assigns the controls must run
    ''' before any code that uses them.
    ''' </summary>
    Friend WithEvents cmbDB001703 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001702 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label647 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtDB001701 is a plain EditBox rather than a NumericEditBox, so the code that reads it gets
    ''' text, not a numeric Value.
    ''' </summary>
    Friend WithEvents txtDB001701 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    ''' <summary>
    ''' The NumericEditBox fields expose a numeric Value, so code that reads them works with numbers
    ''' rather than parsing strings as it would for the EditBox fields.
    ''' </summary>
    Friend WithEvents txtAU001108 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents txtAU001104 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label651 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtFUSIONECOMUNI2021 is the other EditBox in this block; it sits among numeric boxes but is
    ''' declared as a text box, so its contents are read as text.
    ''' </summary>
    Friend WithEvents txtFUSIONECOMUNI2021 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB001611 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents txtDB001598 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001599 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001612 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents txtDB001593 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents txtDB001594 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label641 As System.Windows.Forms.Label
    ''' <summary>
    ''' UiGroupBox10 is the only container among these fields; because a WithEvents field rewires
    ''' handlers when it is reassigned, putting a new instance in it moves its Handles-bound events
    ''' to the new box and stops them on the old one.
    ''' </summary>
    Friend WithEvents UiGroupBox10 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtDB001566 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents txtDB001565 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents txtDB001554 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    ''' <summary>
    ''' The UIComboBox fields, this one, cmbDB001551, cmbDB001537 and the two at the top, can have
    ''' their selection events bound by Handles clauses through WithEvents.
    ''' </summary>
    Friend WithEvents cmbDB001553 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001552 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001551 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001550 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents txtDB001549 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents txtDB001540 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001537 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001532 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents txtDB001564 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents txtDB001563 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents txtDB001562 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents txtDB001561 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents txtDB001546 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents txtDB001545 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents txtDB001544 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents txtDB001548 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents txtDB001543 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents txtDB001547 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents txtDB001542 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents txtDB001541 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents txtDB001539 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents txtDB001538 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label471 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels are declared WithEvents as well, so they can carry Handles-bound handlers like
    ''' the input controls; renaming any field breaks every Handles clause and reference that still
    ''' uses the old name.
    ''' </summary>
    Friend WithEvents Label472 As System.Windows.Forms.Label

End Class
