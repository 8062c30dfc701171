Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses. Assigning another control to one of
    ''' these fields moves those handlers to it, and assigning Nothing detaches them. Being Public,
    ''' any code holding the form can reach the controls directly, so renaming a field changes what
    ''' that code compiles against.
    ''' </summary>
    Public WithEvents _txtVSL_MIN_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtVF_MAX_1 As System.Windows.Forms.TextBox
    Public WithEvents _lblVF_MIN_1 As System.Windows.Forms.Label
    Public WithEvents _lblSQMIN_1 As System.Windows.Forms.Label
    Public WithEvents _lblVSL_MAX_1 As System.Windows.Forms.Label
    Public WithEvents _lblVSL_MIN_1 As System.Windows.Forms.Label
    Public WithEvents _lblVF_MAX_1 As System.Windows.Forms.Label
    Public WithEvents _fraSignalPlausibility_1 As System.Windows.Forms.GroupBox
    Public WithEvents _cmdShowInpParam_1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Thirty-two input boxes, told apart only by the trailing number, which runs 0 through 31
    ''' without gaps. Code that builds these names from an index depends on that unbroken range.
    ''' </summary>
    Public WithEvents _chkINP_2_0 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_15 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_16 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_17 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_18 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_19 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_20 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_21 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_22 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_23 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_24 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_25 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_26 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_27 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_28 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_29 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_30 As System.Windows.Forms.CheckBox
    Public WithEvents _chkINP_2_31 As System.Windows.Forms.CheckBox
    Public WithEvents _fraInpIOSelect_1 As System.Windows.Forms.GroupBox
    Public WithEvents __tabIO_1_TabPage0 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The analog output boxes are declared from 15 down to 0. Field order has no effect on layout
    ''' or tab order. Those come from the control properties and from the order the controls are
    ''' added to their container.
    ''' </summary>
    Public WithEvents _chkAOUT_2_15 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkAOUT_2_0 As System.Windows.Forms.CheckBox
    Public WithEvents _cmdShowAOutParam_1 As System.Windows.Forms.Button
    Public WithEvents _fraAOutIOSelect_1 As System.Windows.Forms.GroupBox
    Public WithEvents __tabIO_1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _cmdShowDOutParam_1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The digital output boxes follow the same trailing-number scheme, starting at 0.
    ''' </summary>
    Public WithEvents _chkDOUT_2_0 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_11 As System.Windows.Forms.CheckBox
#End Region
End Class
