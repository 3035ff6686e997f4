''' <summary>
''' Exposes the concrete box, second concrete box and precast composite check parameter objects for
''' one code. It also holds a check type and Item-indexed live load distribution values per request.
''' DispIds 1 to 13 name the same members in the same order as in cBDRS_IRC2011, which adds steel
''' properties from 14 on. So the same dispatch numbers reach matching members on either interface.
''' </summary>
<System.Runtime.InteropServices.Guid("3baa7886-57ba-47aa-9b6c-c9c12112e72b")> _
Public Interface cBDRS_RussianSNiP

    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property ConcBoxFlexure() As cBDRS_RussianSNiP_CBoxFlexure

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property ConcBoxShear() As cBDRS_RussianSNiP_CBoxShear

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property ConcBoxStress() As cBDRS_RussianSNiP_CBoxStress

    <System.Runtime.InteropServices.DispId(4)> _
    ReadOnly Property ConcBox2Flexure() As cBDRS_RussianSNiP_CBox2Flexure

    <System.Runtime.InteropServices.DispId(5)> _
    ReadOnly Property ConcBox2Shear() As cBDRS_RussianSNiP_CBox2Shear

    <System.Runtime.InteropServices.DispId(6)> _
    ReadOnly Property ConcBox2Stress() As cBDRS_RussianSNiP_CBox2Stress

    <System.Runtime.InteropServices.DispId(7)> _
    Function GetCheckType(ByVal RequestName As String, _
     ByRef CheckType As Integer) As Integer

    ''' <summary>
    ''' Each RequestName and Item pair addresses one Double, which SetLiveLoadDistrib at DispId 13
    ''' writes back.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetLiveLoadDistrib(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    ReadOnly Property PrecastCompFlexure() As cBDRS_RussianSNiP_PCCompFlexure

    <System.Runtime.InteropServices.DispId(10)> _
    ReadOnly Property PrecastCompShear() As cBDRS_RussianSNiP_PCCompShear

    <System.Runtime.InteropServices.DispId(11)> _
    ReadOnly Property PrecastCompStress() As cBDRS_RussianSNiP_PCCompStress

    ''' <summary>
    ''' The check type is a single Integer per request with no Item index, unlike the live load
    ''' distribution values.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(12)> _
    Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) _
     As Integer

    <System.Runtime.InteropServices.DispId(13)> _
    Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, _
     ByVal Value As Double) As Integer

End Interface
