Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents lets
    ''' Handles clauses bind to whichever control a field holds, so assigning another control to a
    ''' field moves its handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents tbIsolamentommChao As System.Windows.Forms.TextBox
    Friend WithEvents c4Label89 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabling or hiding a GroupBox also disables or hides every control placed inside it. Moving
    ''' a control to another container therefore changes how it responds to that group's state.
    ''' </summary>
    Friend WithEvents gbEvaporador As System.Windows.Forms.GroupBox
    Friend WithEvents c4GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tbR fields are declared out of numeric order. Declaration order has no effect on tab
    ''' order, layout or z-order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents tbR2 As System.Windows.Forms.TextBox
    Friend WithEvents tbR4 As System.Windows.Forms.TextBox
    Friend WithEvents tbR3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PictureBox shows nothing while its Image is Nothing, and it raises no error in that state.
    ''' </summary>
    Friend WithEvents pbEvaporador As System.Windows.Forms.PictureBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents c4Label95 As System.Windows.Forms.Label
    Friend WithEvents c4Label94 As System.Windows.Forms.Label
    Friend WithEvents tbEvaporadorQuant As System.Windows.Forms.TextBox
    Friend WithEvents c4Label90 As System.Windows.Forms.Label
    Friend WithEvents c4Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text is always a String. Converting an empty or non-numeric Text with CDbl throws
    ''' InvalidCastException, so any arithmetic on these boxes depends on their contents being valid
    ''' numbers.
    ''' </summary>
    Friend WithEvents tbWCorrigido As System.Windows.Forms.TextBox
    Friend WithEvents tbDTNominal As System.Windows.Forms.TextBox
    Friend WithEvents tbDTCorrigido As System.Windows.Forms.TextBox
    Friend WithEvents tbWNominal As System.Windows.Forms.TextBox
    Friend WithEvents c4Label91 As System.Windows.Forms.Label
    Friend WithEvents c4Label92 As System.Windows.Forms.Label
    Friend WithEvents tbWPretendido As System.Windows.Forms.TextBox
    Friend WithEvents tbDTPretendido As System.Windows.Forms.TextBox
    Friend WithEvents gbTipoCamara As System.Windows.Forms.GroupBox
    Friend WithEvents tbR5 As System.Windows.Forms.TextBox
    Friend WithEvents tbR1 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents tbR10 As System.Windows.Forms.TextBox
    Friend WithEvents tbR6 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents tbR7 As System.Windows.Forms.TextBox
    Friend WithEvents tbR9 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents tbR8 As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox with no selection has SelectedIndex -1 and SelectedItem Nothing. Reading a member
    ''' of SelectedItem in that state throws NullReferenceException.
    ''' </summary>
    Friend WithEvents cbDensCarga2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbEvaporador As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Click on these buttons reaches a handler only through a Handles clause bound by WithEvents
    ''' or through an explicit AddHandler.
    ''' </summary>
    Friend WithEvents c4bDadosEvaporador As System.Windows.Forms.Button
    Friend WithEvents c4Button1 As System.Windows.Forms.Button
    Friend WithEvents lblR1_115 As System.Windows.Forms.Label
    ''' <summary>
    ''' tbR1_085, tbR1_100, tbR1_115 and tbR1_Select are paired with labels of matching names. The
    ''' type itself declares no link between each text box and its label, so renaming one does not
    ''' update the other.
    ''' </summary>
    Friend WithEvents tbR1_085 As System.Windows.Forms.TextBox
    Friend WithEvents lblR1_085 As System.Windows.Forms.Label
    Friend WithEvents tbR1_100 As System.Windows.Forms.TextBox
    Friend WithEvents lblR1_100 As System.Windows.Forms.Label
    Friend WithEvents tbR1_115 As System.Windows.Forms.TextBox
    Friend WithEvents tbR1_Select As System.Windows.Forms.TextBox
    Friend WithEvents lblR1_Select As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' DtSet, DtSet_n and DS_Sel_Graph stay Nothing until a DataSet is assigned to them. Reading
    ''' Tables from one first throws.
    ''' </summary>
    Dim DtSet As DataSet
    Dim DS_Sel_Graph As DataSet
    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as Nothing, so calling a String
    ''' method on it before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim CN_qual As String
    ''' <summary>
    ''' One As clause covers both names, so a and b are both Integer. Both start at 0.
    ''' </summary>
    Dim a, b As Integer
    ''' <summary>
    ''' This starts at 0.0. If it is used as a divisor before being assigned, Double arithmetic
    ''' gives Infinity or NaN instead of throwing. A bad result can then reach the text boxes
    ''' without any error.
    ''' </summary>
    Dim DensidadeDeAr As Double
End Class
