Imports System.Deployment.Application
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses elsewhere in this class can
    ''' bind to them. Assigning a new TextBox to one of these fields moves those handlers to the new
    ''' instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents tbAVC6_aiScale1_PrimaryCal1x As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale1_FullScaleInput As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale1_SecondaryCal1x As System.Windows.Forms.TextBox
    Friend WithEvents Label850 As System.Windows.Forms.Label
    Friend WithEvents Label851 As System.Windows.Forms.Label
    Friend WithEvents Label852 As System.Windows.Forms.Label
    Friend WithEvents Label853 As System.Windows.Forms.Label
    Friend WithEvents Label854 As System.Windows.Forms.Label
    Friend WithEvents Label855 As System.Windows.Forms.Label
    Friend WithEvents Label856 As System.Windows.Forms.Label
    Friend WithEvents Label857 As System.Windows.Forms.Label
    Friend WithEvents Label858 As System.Windows.Forms.Label
    Friend WithEvents Label859 As System.Windows.Forms.Label
    Friend WithEvents Label860 As System.Windows.Forms.Label
    Friend WithEvents Label861 As System.Windows.Forms.Label
    Friend WithEvents Label862 As System.Windows.Forms.Label
    Friend WithEvents Label863 As System.Windows.Forms.Label
    Friend WithEvents Label864 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each scale has its own tab page, and its fields share the tbAVC6_aiScale{n}_ prefix. Scale 2
    ''' holds Vref, the min, max and full-scale inputs, Type with parameters P1 to P4, and primary
    ''' and secondary points Cal1 and Cal2, each with an x and a y.
    ''' </summary>
    Friend WithEvents tpAVC6_aiScale2 As System.Windows.Forms.TabPage
    Friend WithEvents Label865 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_aiScale2_Vref As System.Windows.Forms.TextBox
    Friend WithEvents Label866 As System.Windows.Forms.Label
    Friend WithEvents Label867 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_aiScale2_PrimaryCal2y As System.Windows.Forms.TextBox
    Friend WithEvents Label868 As System.Windows.Forms.Label
    Friend WithEvents Label869 As System.Windows.Forms.Label
    Friend WithEvents Label870 As System.Windows.Forms.Label
    Friend WithEvents Label871 As System.Windows.Forms.Label
    Friend WithEvents Label872 As System.Windows.Forms.Label
    Friend WithEvents Label873 As System.Windows.Forms.Label
    Friend WithEvents Label874 As System.Windows.Forms.Label
    Friend WithEvents Label875 As System.Windows.Forms.Label
    Friend WithEvents Label876 As System.Windows.Forms.Label
    Friend WithEvents Label877 As System.Windows.Forms.Label
    Friend WithEvents Label878 As System.Windows.Forms.Label
    Friend WithEvents Label879 As System.Windows.Forms.Label
    Friend WithEvents Label880 As System.Windows.Forms.Label
    Friend WithEvents Label881 As System.Windows.Forms.Label
    Friend WithEvents Label882 As System.Windows.Forms.Label
    Friend WithEvents Label883 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here does not set tab order or layout on the page; those come from the
    ''' control properties.
    ''' </summary>
    Friend WithEvents tbAVC6_aiScale2_MaxInput As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_MinInput As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_SecondaryCal2y As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_SecondaryCal2x As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_SecondaryCal1y As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_TypeP4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_TypeP3 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_TypeP2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_TypeP1 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_Type As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_PrimaryCal2x As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_PrimaryCal1y As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_PrimaryCal1x As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_FullScaleInput As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_aiScale2_SecondaryCal1x As System.Windows.Forms.TextBox
    Friend WithEvents Label884 As System.Windows.Forms.Label
    Friend WithEvents Label885 As System.Windows.Forms.Label
    Friend WithEvents Label886 As System.Windows.Forms.Label
    Friend WithEvents Label887 As System.Windows.Forms.Label
    Friend WithEvents Label888 As System.Windows.Forms.Label
    Friend WithEvents Label889 As System.Windows.Forms.Label
    Friend WithEvents Label890 As System.Windows.Forms.Label
    Friend WithEvents Label891 As System.Windows.Forms.Label
    Friend WithEvents Label892 As System.Windows.Forms.Label
    Friend WithEvents Label893 As System.Windows.Forms.Label
    Friend WithEvents Label894 As System.Windows.Forms.Label
    Friend WithEvents Label895 As System.Windows.Forms.Label
    Friend WithEvents Label896 As System.Windows.Forms.Label
    Friend WithEvents Label897 As System.Windows.Forms.Label
    Friend WithEvents Label898 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here the types are unqualified. This compiles only because System.Windows.Forms is
    ''' imported at project level, since this file's own Imports do not bring it in.
    ''' </summary>
    Friend WithEvents tpAVC6_aiScale3 As TabPage
    Friend WithEvents Label899 As Label
    Friend WithEvents tbAVC6_aiScale3_Vref As TextBox
    Friend WithEvents Label900 As Label
    Friend WithEvents Label901 As Label
    Friend WithEvents tbAVC6_aiScale3_PrimaryCal2y As TextBox
    Friend WithEvents Label902 As Label
    Friend WithEvents Label903 As Label
End Class
