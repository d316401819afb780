''' <summary>
''' Groups the text boxes on the default frmMain instance into shared, fixed-order arrays so other
''' code can reach them by index rather than by name. The two 92-element arrays cover the TB and
''' TB2_ series in numeric order. Two shorter arrays pick out disjoint subsets of the TB2_ series.
''' Every array is filled once, when the module is first accessed, so each keeps the control objects
''' that existed on frmMain at that moment.
''' </summary>
Module Module1
    ''' <summary>
    ''' Arrays are zero-based, so element n holds TB(n+1): LOOP1_TB_Arr(0) is TB1 and
    ''' LOOP1_TB_Arr(91) is TB92. Loops over it run from 0 to 91.
    ''' </summary>
    Public LOOP1_TB_Arr() As TextBox = {frmMain.TB1, frmMain.TB2, frmMain.TB3, frmMain.TB4, frmMain.TB5, frmMain.TB6, frmMain.TB7, frmMain.TB8, frmMain.TB9, frmMain.TB10, frmMain.TB11, frmMain.TB12, frmMain.TB13, frmMain.TB14, frmMain.TB15, frmMain.TB16, frmMain.TB17, frmMain.TB18, frmMain.TB19, frmMain.TB20, frmMain.TB21, frmMain.TB22, frmMain.TB23, frmMain.TB24, frmMain.TB25, frmMain.TB26, frmMain.TB27, frmMain.TB28, frmMain.TB29, frmMain.TB30, frmMain.TB31, frmMain.TB32, frmMain.TB33, frmMain.TB34, frmMain.TB35, frmMain.TB36, frmMain.TB37, frmMain.TB38, frmMain.TB39, frmMain.TB40, frmMain.TB41, frmMain.TB42, frmMain.TB43, frmMain.TB44, frmMain.TB45, frmMain.TB46, frmMain.TB47, frmMain.TB48, frmMain.TB49, frmMain.TB50, frmMain.TB51, frmMain.TB52, frmMain.TB53, frmMain.TB54, frmMain.TB55, frmMain.TB56, frmMain.TB57, frmMain.TB58, frmMain.TB59, frmMain.TB60, frmMain.TB61, frmMain.TB62, frmMain.TB63, frmMain.TB64, frmMain.TB65, frmMain.TB66, frmMain.TB67, frmMain.TB68, frmMain.TB69, frmMain.TB70, frmMain.TB71, frmMain.TB72, frmMain.TB73, frmMain.TB74, frmMain.TB75, frmMain.TB76, frmMain.TB77, frmMain.TB78, frmMain.TB79, frmMain.TB80, frmMain.TB81, frmMain.TB82, frmMain.TB83, frmMain.TB84, frmMain.TB85, frmMain.TB86, frmMain.TB87, frmMain.TB88, frmMain.TB89, frmMain.TB90, frmMain.TB91, frmMain.TB92}
    ''' <summary>
    ''' Uses the same index rule as LOOP1_TB_Arr, so equal indices line up across both series:
    ''' LOOP2_TB_Arr(12) is TB2_13, which pairs with TB13.
    ''' </summary>
    Public LOOP2_TB_Arr() As TextBox = {frmMain.TB2_1, frmMain.TB2_2, frmMain.TB2_3, frmMain.TB2_4, frmMain.TB2_5, frmMain.TB2_6, frmMain.TB2_7, frmMain.TB2_8, frmMain.TB2_9, frmMain.TB2_10, frmMain.TB2_11, frmMain.TB2_12, frmMain.TB2_13, frmMain.TB2_14, frmMain.TB2_15, frmMain.TB2_16, frmMain.TB2_17, frmMain.TB2_18, frmMain.TB2_19, frmMain.TB2_20, frmMain.TB2_21, frmMain.TB2_22, frmMain.TB2_23, frmMain.TB2_24, frmMain.TB2_25, frmMain.TB2_26, frmMain.TB2_27, frmMain.TB2_28, frmMain.TB2_29, frmMain.TB2_30, frmMain.TB2_31, frmMain.TB2_32, frmMain.TB2_33, frmMain.TB2_34, frmMain.TB2_35, frmMain.TB2_36, frmMain.TB2_37, frmMain.TB2_38, frmMain.TB2_39, frmMain.TB2_40, frmMain.TB2_41, frmMain.TB2_42, frmMain.TB2_43, frmMain.TB2_44, frmMain.TB2_45, frmMain.TB2_46, frmMain.TB2_47, frmMain.TB2_48, frmMain.TB2_49, frmMain.TB2_50, frmMain.TB2_51, frmMain.TB2_52, frmMain.TB2_53, frmMain.TB2_54, frmMain.TB2_55, frmMain.TB2_56, frmMain.TB2_57, frmMain.TB2_58, frmMain.TB2_59, frmMain.TB2_60, frmMain.TB2_61, frmMain.TB2_62, frmMain.TB2_63, frmMain.TB2_64, frmMain.TB2_65, frmMain.TB2_66, frmMain.TB2_67, frmMain.TB2_68, frmMain.TB2_69, frmMain.TB2_70, frmMain.TB2_71, frmMain.TB2_72, frmMain.TB2_73, frmMain.TB2_74, frmMain.TB2_75, frmMain.TB2_76, frmMain.TB2_77, frmMain.TB2_78, frmMain.TB2_79, frmMain.TB2_80, frmMain.TB2_81, frmMain.TB2_82, frmMain.TB2_83, frmMain.TB2_84, frmMain.TB2_85, frmMain.TB2_86, frmMain.TB2_87, frmMain.TB2_88, frmMain.TB2_89, frmMain.TB2_90, frmMain.TB2_91, frmMain.TB2_92}

    ''' <summary>
    ''' Holds 12 controls that are also in LOOP2_TB_Arr, so the same text box can be reached through
    ''' either array. For example, UnusedTB_ARR(0) is the same object as LOOP2_TB_Arr(12).
    ''' </summary>
    Public UnusedTB_ARR() As TextBox = {frmMain.TB2_13, frmMain.TB2_24, frmMain.TB2_26, frmMain.TB2_30, frmMain.TB2_32, frmMain.TB2_69, frmMain.TB2_81, frmMain.TB2_83, frmMain.TB2_85, frmMain.TB2_87, frmMain.TB2_89, frmMain.TB2_91}
    ''' <summary>
    ''' Holds 8 more TB2_ controls, none of which appear in UnusedTB_ARR.
    ''' </summary>
    Public UnusedTB_ARR2() As TextBox = {frmMain.TB2_25, frmMain.TB2_27, frmMain.TB2_82, frmMain.TB2_84, frmMain.TB2_86, frmMain.TB2_88, frmMain.TB2_90, frmMain.TB2_92}

End Module
