Partial Public Class SystemDefaults
    Inherits swfrmStandardSave.swfrmStandardSave

#Region "Variables and properties"

#End Region

    ''' <summary>
    ''' An IContainer disposes every component added to it when the container itself is
    ''' disposed. A component created for this form but not added here is not covered by that
    ''' and has to be disposed on its own.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field below is declared WithEvents, so a method of this class that names the field in a
    ''' Handles clause is bound to whatever control the field currently holds; assigning another
    ''' control to the field unhooks those handlers from the old one and hooks them to the new one.
    ''' </summary>
    Friend WithEvents txtSystemId As swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox1 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel3 As swWindowControls.swLabel
    Friend WithEvents Panel3 As swWindowControls.swPanel
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, and because
    ''' the fields are WithEvents, replacing one from outside also moves this form's Handles-bound
    ''' event handlers to the new control.
    ''' </summary>
    Friend WithEvents rbAntalgicLeft As swWindowControls.swRadioButton
    Friend WithEvents rbAntalgicRight As swWindowControls.swRadioButton
    Friend WithEvents SwCheckBox3 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel4 As swWindowControls.swLabel
    Friend WithEvents SwTextBox2 As swWindowControls.swTextBox
    Friend WithEvents SwTextBox3 As swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As swWindowControls.swLabel
    Friend WithEvents SwTextBox4 As swWindowControls.swTextBox
    Friend WithEvents SwLabel6 As swWindowControls.swLabel
    Friend WithEvents SwTextBox5 As swWindowControls.swTextBox
    Friend WithEvents SwLabel7 As swWindowControls.swLabel
    Friend WithEvents SwTextBox6 As swWindowControls.swTextBox
    Friend WithEvents SwLabel8 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox4 As swWindowControls.swCheckBox
    ''' <summary>
    ''' Declaring a field creates no control: each of these holds Nothing until something assigns an
    ''' instance, so reaching a member through one before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents SwFileOpen1 As swWindowControls.swFileOpen
    Friend WithEvents SwFileOpen2 As swWindowControls.swFileOpen
    Friend WithEvents SwFileOpen3 As swWindowControls.swFileOpen
    Friend WithEvents SwFileOpen4 As swWindowControls.swFileOpen
    Friend WithEvents SwFileOpen5 As swWindowControls.swFileOpen
    Friend WithEvents SwFileOpen6 As swWindowControls.swFileOpen
    Friend WithEvents SwTextBox7 As swWindowControls.swTextBox
    Friend WithEvents SwLabel9 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox5 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox7 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel2 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox8 As swWindowControls.swCheckBox
    ''' <summary>
    ''' The same rule holds for the tab control: a Handles clause naming SwTabControl1 only receives
    ''' events while the field refers to an instance.
    ''' </summary>
    Friend WithEvents SwTabControl1 As swWindowControls.swTabControl
    Friend WithEvents SwLabel10 As swWindowControls.swLabel
    Friend WithEvents SwPanel1 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton1 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton2 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel11 As swWindowControls.swLabel
    Friend WithEvents SwPanel2 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton3 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton4 As swWindowControls.swRadioButton
    Friend WithEvents SwCheckBox9 As swWindowControls.swCheckBox
    ''' <summary>
    ''' Setting this field to Nothing detaches every Handles-bound handler for it, which stops its
    ''' events from reaching the form without removing the control itself.
    ''' </summary>
    Friend WithEvents cbDisableUpdateCheck As swWindowControls.swCheckBox
    Friend WithEvents SwLabel12 As swWindowControls.swLabel
    Friend WithEvents SwLabel13 As swWindowControls.swLabel
    ''' <summary>
    ''' These combo box fields are typed as swComboBox, so only members of that type, or of the
    ''' types it derives from, can be used through them without a cast.
    ''' </summary>
    Friend WithEvents cmbAdjustmentDefault As swWindowControls.swComboBox
    Friend WithEvents SwLabel14 As swWindowControls.swLabel
    Friend WithEvents cmbAdjunctiveDefault As swWindowControls.swComboBox
    Friend WithEvents SwLabel15 As swWindowControls.swLabel
    Friend WithEvents cmbRehabDefault As swWindowControls.swComboBox
    Friend WithEvents SwLabel16 As swWindowControls.swLabel
    Friend WithEvents cmbExternalExamWorkflow As swWindowControls.swComboBox
    Friend WithEvents cmbExternalSoapWorkflow As swWindowControls.swComboBox
    Friend WithEvents SwPanel3 As swWindowControls.swPanel
    Friend WithEvents rbInclinometer As swWindowControls.swRadioButton
    Friend WithEvents rbVisual As swWindowControls.swRadioButton
    Friend WithEvents SwLabel17 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox10 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox12 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel18 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox13 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox14 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel19 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox15 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox16 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox17 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As swWindowControls.swCheckBox
    ''' <summary>
    ''' Because SystemDefaults is declared Partial, other declarations of it in the same assembly
    ''' add their members to this one class, and a Handles clause written in any of them can name
    ''' these fields.
    ''' </summary>
    Friend WithEvents SwCheckBox19 As swWindowControls.swCheckBox

End Class
