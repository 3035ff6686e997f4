''' <summary>
''' Exposes the concrete box check parameter objects for one code, plus a check type per request.
''' Unlike cBDRS_IRC2011 and cBDRS_RussianSNiP, it has no precast, steel or live load distribution
''' members. Its eight sub-object properties and two check type methods are all it offers.
''' </summary>
<System.Runtime.InteropServices.Guid("c4bcc416-a247-4427-864b-ae73b4b96d38")> _
Public Interface cBDRS_JTG_D62_2004

    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property ConcBoxCrackPrincipal() As cBDRS_CJ_D62_04_CBoxCrkPrin

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property ConcBoxCrackStress() As cBDRS_CJ_D62_04_CBoxCrkStr

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property ConcBoxCrackWidth() As cBDRS_CJ_D62_04_CBoxCrkWth

    <System.Runtime.InteropServices.DispId(4)> _
    ReadOnly Property ConcBoxFlexure() As cBDRS_CJ_D62_04_CBoxFlex

    <System.Runtime.InteropServices.DispId(5)> _
    ReadOnly Property ConcBoxPrincipal() As cBDRS_CJ_D62_04_CBoxPrin

    <System.Runtime.InteropServices.DispId(6)> _
    ReadOnly Property ConcBoxShear() As cBDRS_CJ_D62_04_CBoxShear

    <System.Runtime.InteropServices.DispId(7)> _
    ReadOnly Property ConcBoxStress() As cBDRS_CJ_D62_04_CBoxStress

    <System.Runtime.InteropServices.DispId(8)> _
    ReadOnly Property ConcBoxTendonStress() As cBDRS_CJ_D62_04_CBoxTdnStr

    ''' <summary>
    ''' GetCheckType returns the Integer through its ByRef argument and pairs with SetCheckType at
    ''' DispId 10 for the same RequestName.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetCheckType(ByVal RequestName As String, _
     ByRef CheckType As Integer) As Integer

    <System.Runtime.InteropServices.DispId(10)> _
    Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer

End Interface
