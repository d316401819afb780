''' <summary>
''' The main window: the LOOP1 block (TB1 to TB92) and the LOOP2 block (TB2_1 to TB2_92), four fields
''' a row in number order, each marked with its number.
''' </summary>
Public Class frmMain
    Inherits Form
    ''' <summary>
    ''' Each field gets its own TextBox as the form is built, and the constructor finds these fields
    ''' again by their exact names through reflection. Renaming one makes GetField return Nothing,
    ''' and the constructor then throws.
    ''' </summary>
    Public TB1, TB2, TB3, TB4, TB5, TB6, TB7, TB8, TB9, TB10, TB11, TB12, TB13, TB14, TB15, TB16, TB17, TB18, TB19, TB20, TB21, TB22, TB23, TB24, TB25, TB26, TB27, TB28, TB29, TB30, TB31, TB32, TB33, TB34, TB35, TB36, TB37, TB38, TB39, TB40, TB41, TB42, TB43, TB44, TB45, TB46, TB47, TB48, TB49, TB50, TB51, TB52, TB53, TB54, TB55, TB56, TB57, TB58, TB59, TB60, TB61, TB62, TB63, TB64, TB65, TB66, TB67, TB68, TB69, TB70, TB71, TB72, TB73, TB74, TB75, TB76, TB77, TB78, TB79, TB80, TB81, TB82, TB83, TB84, TB85, TB86, TB87, TB88, TB89, TB90, TB91, TB92 As New TextBox
    Public TB2_1, TB2_2, TB2_3, TB2_4, TB2_5, TB2_6, TB2_7, TB2_8, TB2_9, TB2_10, TB2_11, TB2_12, TB2_13, TB2_14, TB2_15, TB2_16, TB2_17, TB2_18, TB2_19, TB2_20, TB2_21, TB2_22, TB2_23, TB2_24, TB2_25, TB2_26, TB2_27, TB2_28, TB2_29, TB2_30, TB2_31, TB2_32, TB2_33, TB2_34, TB2_35, TB2_36, TB2_37, TB2_38, TB2_39, TB2_40, TB2_41, TB2_42, TB2_43, TB2_44, TB2_45, TB2_46, TB2_47, TB2_48, TB2_49, TB2_50, TB2_51, TB2_52, TB2_53, TB2_54, TB2_55, TB2_56, TB2_57, TB2_58, TB2_59, TB2_60, TB2_61, TB2_62, TB2_63, TB2_64, TB2_65, TB2_66, TB2_67, TB2_68, TB2_69, TB2_70, TB2_71, TB2_72, TB2_73, TB2_74, TB2_75, TB2_76, TB2_77, TB2_78, TB2_79, TB2_80, TB2_81, TB2_82, TB2_83, TB2_84, TB2_85, TB2_86, TB2_87, TB2_88, TB2_89, TB2_90, TB2_91, TB2_92 As New TextBox

    Public Sub New()
        Text = "VP2 Simulator"
        ClientSize = New Size(760, 600)
        AutoScroll = True
        For b = 0 To 1
            ' The LOOP1 block starts at x = 8 and the LOOP2 block starts 380 pixels to the right.
            Controls.Add(New Label With {.Text = "LOOP" & b + 1, .Location = New Point(8 + 380 * b, 4)})
            For n = 1 To 92
                ' For example, with b = 1 and n = 6, x = 8 + 380 + 1 * 92 = 480 and y = 28 + 1 *
                ' 24 = 52. Fields 1 to 92 fill 23 rows, so the last row sits at y = 556.
                Dim x = 8 + 380 * b + ((n - 1) Mod 4) * 92, y = 28 + ((n - 1) \ 4) * 24
                Dim field As TextBox = GetType(frmMain).GetField(If(b = 0, "TB", "TB2_") & n).GetValue(Me)
                ' The 32-wide number label sits before the 56-wide box, so a cell ends at x + 88.
                ' The 92 pitch leaves a 4-pixel gap, and 24-pixel rows leave 4 pixels between
                ' 20-high boxes.
                field.SetBounds(x + 32, y, 56, 20)
                Controls.Add(New Label With {.Text = n, .Location = New Point(x, y + 3), .Width = 32})
                Controls.Add(field)
            Next
        Next
    End Sub
End Class
