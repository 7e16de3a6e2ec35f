Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each row number from 1 to 29 has exactly one t_name_4 box and one t_price_4 box, declared
    ''' here from 29 down to 1, so keep the pairs matched when a row is added or removed. Friend
    ''' makes every box reachable from any code in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents t_price_4_29 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' WithEvents wraps the field so that assigning a new instance moves any Handles-bound event
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents t_name_4_29 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_28 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_28 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_27 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_27 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_26 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_26 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_25 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_25 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_24 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_24 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_23 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_23 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_22 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_22 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_21 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_21 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' Labels are declared among the text boxes, but declaration order has no effect on position,
    ''' tab order or z-order, which come from control properties and the order controls are added.
    ''' </summary>
    Friend WithEvents MetroLabel28 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel29 As MetroFramework.Controls.MetroLabel
    ''' <summary>
    ''' Every field here is Nothing until an instance is assigned, so reading Text earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents t_price_4_20 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_20 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_19 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_19 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_18 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_18 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_17 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_17 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' Text on a MetroTextBox is a String, so using a price as a number needs parsing, and blank or
    ''' non-numeric input has to be handled before conversion.
    ''' </summary>
    Friend WithEvents t_price_4_16 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_16 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_15 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_15 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_14 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_14 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_13 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_13 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_12 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_12 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_11 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_11 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' Row 10 follows the same name and price pairing as every other row, so no row needs special
    ''' handling.
    ''' </summary>
    Friend WithEvents t_price_4_10 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_10 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_9 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_9 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_8 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_8 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_7 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_7 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_6 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_6 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_5 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_5 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_3 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_3 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_price_4_2 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_name_4_2 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' The price box for row 1 is declared before a label and its name box, which still leaves it
    ''' paired with t_name_4_1 by number.
    ''' </summary>
    Friend WithEvents t_price_4_1 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' MetroLabel30 is one of five MetroLabel fields, numbered 28 to 32.
    ''' </summary>
    Friend WithEvents MetroLabel30 As MetroFramework.Controls.MetroLabel
    ''' <summary>
    ''' With this line all 29 name boxes and all 29 price boxes are declared, 58 text boxes in
    ''' total.
    ''' </summary>
    Friend WithEvents t_name_4_1 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel31 As MetroFramework.Controls.MetroLabel
    ''' <summary>
    ''' t_typeLong_4 and t_type_4 are single boxes with no row number, so they hold one value each
    ''' for the whole form.
    ''' </summary>
    Friend WithEvents t_typeLong_4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents t_type_4 As MetroFramework.Controls.MetroTextBox
    ''' <summary>
    ''' MetroLabel32 is the last control field, and DBConnection follows it.
    ''' </summary>
    Friend WithEvents MetroLabel32 As MetroFramework.Controls.MetroLabel

    ''' <summary>
    ''' Declared with Dim at class level, so it is Private to this form. A SqlConnection holds its
    ''' underlying connection until it is closed or disposed.
    ''' </summary>
    Dim DBConnection As SqlConnection

End Class
