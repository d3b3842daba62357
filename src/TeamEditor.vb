' Declares part of the partial TeamEditor form. This part holds only Friend WithEvents fields for
' the form's controls. Because the fields are WithEvents, methods in any part of the class can
' bind to their events through Handles clauses. Assigning a new control to a field moves those
' bindings to the new control.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each of DB6 down to DB1 gets a blitz, a run and a pass combo box, declared in descending
    ''' number order.
    ''' </summary>
    Friend WithEvents DB6blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB6run As System.Windows.Forms.ComboBox
    Friend WithEvents DB6pass As System.Windows.Forms.ComboBox
    Friend WithEvents DB5blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB5run As System.Windows.Forms.ComboBox
    Friend WithEvents DB5pass As System.Windows.Forms.ComboBox
    Friend WithEvents DB4blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB4run As System.Windows.Forms.ComboBox
    Friend WithEvents DB4pass As System.Windows.Forms.ComboBox
    Friend WithEvents DB3blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB3run As System.Windows.Forms.ComboBox
    Friend WithEvents DB3pass As System.Windows.Forms.ComboBox
    Friend WithEvents DB2blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB2run As System.Windows.Forms.ComboBox
    Friend WithEvents DB2pass As System.Windows.Forms.ComboBox
    Friend WithEvents DB1blitz As System.Windows.Forms.ComboBox
    Friend WithEvents DB1run As System.Windows.Forms.ComboBox
    Friend WithEvents DB1pass As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' K5 to K1 each get long, mid and short text boxes. These are grouped by suffix rather than by
    ''' number, so the three boxes for one number are not declared together.
    ''' </summary>
    Friend WithEvents K5long As System.Windows.Forms.TextBox
    Friend WithEvents K4long As System.Windows.Forms.TextBox
    Friend WithEvents K3long As System.Windows.Forms.TextBox
    Friend WithEvents K2long As System.Windows.Forms.TextBox
    Friend WithEvents K1long As System.Windows.Forms.TextBox
    Friend WithEvents K5mid As System.Windows.Forms.TextBox
    Friend WithEvents K4mid As System.Windows.Forms.TextBox
    Friend WithEvents K3mid As System.Windows.Forms.TextBox
    Friend WithEvents K2mid As System.Windows.Forms.TextBox
    Friend WithEvents K1mid As System.Windows.Forms.TextBox
    Friend WithEvents K5short As System.Windows.Forms.TextBox
    Friend WithEvents K4short As System.Windows.Forms.TextBox
    Friend WithEvents K3short As System.Windows.Forms.TextBox
    Friend WithEvents K2short As System.Windows.Forms.TextBox
    Friend WithEvents K1short As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the free-text long, mid and short fields, each K number's punt value is held in a
    ''' combo box.
    ''' </summary>
    Friend WithEvents K5punt As System.Windows.Forms.ComboBox
    Friend WithEvents K4punt As System.Windows.Forms.ComboBox
    Friend WithEvents K3punt As System.Windows.Forms.ComboBox
    Friend WithEvents K2punt As System.Windows.Forms.ComboBox
    Friend WithEvents K1punt As System.Windows.Forms.ComboBox
    Friend WithEvents SeasonLength As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' An OpenFileDialog shows nothing until code calls its ShowDialog method.
    ''' </summary>
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents editornote As System.Windows.Forms.Label
End Class
