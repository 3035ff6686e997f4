' Declares the enumerations this program exposes through COM, where each value travels as its
' integer. Every enum carries a fixed Guid, and every member a DispId. The code holds no state and
' no methods.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

<Guid("b7b75b14-a054-451a-b777-b94745c8a7dd")> _
Public Enum eObjType
	<DispId(1)> Point = 1
	<DispId(2)> Frame = 2
	<DispId(3)> Area = 3
	''' <summary>
	''' The DispId here is 4 but the value is 6, so callers receive 6; values 4 and 5 are not
	''' defined.
	''' </summary>
	<DispId(4)> Solid = 6
End Enum

<Guid("7498b7df-2bdd-494e-904b-c3ff91136402")> _
Public Enum eUnits
	''' <summary>
	''' Values run from 1 to 16 without gaps, and each DispId equals its value.
	''' </summary>
	<DispId(1)> lb_in_F = 1
	<DispId(2)> lb_ft_F = 2
	<DispId(3)> kip_in_F = 3
	<DispId(4)> kip_ft_F = 4
	<DispId(5)> kN_mm_C = 5
	<DispId(6)> kN_m_C = 6
	<DispId(7)> kgf_mm_C = 7
	<DispId(8)> kgf_m_C = 8
	<DispId(9)> N_mm_C = 9
	<DispId(10)> N_m_C = 10
	<DispId(11)> Ton_mm_C = 11
	<DispId(12)> Ton_m_C = 12
	<DispId(13)> kN_cm_C = 13
	<DispId(14)> kgf_cm_C = 14
	<DispId(15)> N_cm_C = 15
	<DispId(16)> Ton_cm_C = 16
End Enum

<Guid("43ddd422-58d0-4a1d-99d7-b65f84cbd581")> _
Public Enum eMatTypeTendon
	<DispId(1)> ASTM_A416Gr250 = 1
	<DispId(2)> ASTM_A416Gr270 = 2
End Enum

<Guid("e66ffec3-9631-49a9-9c59-ead88a685c7c")> _
Public Enum eTemperature
	''' <summary>
	''' This enum starts at 0, so each DispId is one higher than its member's value.
	''' </summary>
	<DispId(1)> NotApplicable = 0
	<DispId(2)> F = 1
	<DispId(3)> C = 2
End Enum

<Guid("ed4a74f5-5dbd-4015-98dc-a0c05e8044e4")> _
Public Enum eWallPierRebarLayerType
	<DispId(1)> Vertical_Distributed_MiddleZone_Eachface = 1
	<DispId(2)> Horizontal_Distributed_MiddleZone_Eachface = 2
	<DispId(3)> Vertical_Distributed_EndZoneI_Total = 3
	<DispId(4)> Vertical_Distributed_EndZoneJ_Total = 4
	<DispId(5)> Confinement_EndZoneI = 5
	<DispId(6)> Confinement_EndZoneJ = 6
	<DispId(7)> Diagonal_Each = 7
End Enum

<Guid("3bdd69ca-ab83-4198-8035-052961eb2e68")> _
Public Enum eWallSpandrelRebarLayerType
	<DispId(1)> Horizontal_Top_Total = 1
	<DispId(2)> Horizontal_Bottom_Total = 2
	<DispId(3)> Horizontal_Distributed_Eachface = 3
	<DispId(4)> Vertical_Ties_Distributed = 4
	<DispId(5)> Diagonal_Each = 5
End Enum

<Guid("45848297-8d16-44d7-a9d3-ae77c8943849")> _
Public Enum eItemType
	''' <summary>
	''' As the only member and zero, Objects is also what an unassigned variable of this type holds.
	''' </summary>
	<DispId(1)> Objects = 0
End Enum

<Guid("8f489b16-8971-4b03-9ea6-1938bbdc851b")> _
Public Enum eConstraintAxis
	''' <summary>
	''' AutoAxis is zero, so an unassigned eConstraintAxis reads as AutoAxis.
	''' </summary>
	<DispId(1)> AutoAxis = 0
End Enum

<Guid("948bf002-d0e4-42f6-ad2d-5de7c9a24369")> _
Public Enum eConstraintType
	''' <summary>
	''' The zero value, which cConstraint.Count takes when ConstraintType is omitted.
	''' </summary>
	<DispId(1)> NotSpecified = 0
End Enum

<Guid("72114413-3f1a-4cb7-b4d5-66e7161a8cf9")> _
Public Enum eBridgeObjectUserPointType
	<DispId(1)> General = 0
End Enum

<Guid("a269497b-f0fd-43a5-82bf-b08b29656abf")> _
Public Enum eBridgeObjectType
	''' <summary>
	''' Standard is zero, so an unassigned eBridgeObjectType reads as Standard.
	''' </summary>
	<DispId(1)> Standard = 0
End Enum
