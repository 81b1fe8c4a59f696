''' <summary>
''' The settings kept between runs in LTC3350Data.dat: the Hardware Config resistors with their
''' tolerances, and the alarm levels.
''' </summary>
<Serializable()>
Public Class LTC3350PersistentData
    ''' <summary>
    ''' Because the class is marked Serializable, every field goes into runtime serialization by its
    ''' name and type, so renaming, retyping or removing one changes what that serialization writes
    ''' and expects to read back.
    ''' </summary>
    Public RupVPFI As Single
    Public RloVPFI As Single
    Public RupVCAP As Single
    Public RloVCAP As Single
    Public RupCAP1 As Single
    Public RloCAP1 As Single
    Public RupVOUT As Single
    Public RloVOUT As Single
    Public RITST As Single
    Public REXT As Single
    Public RBal As Single
    Public RSNSC As Single
    Public RSNSI As Single
    Public RT As Single
    ''' <summary>
    ''' The six trnc fields pair by name with the upper and lower resistors of the VPFI, VCAP and
    ''' VOUT dividers; CAP1, RITST, REXT, RBal, RSNSC, RSNSI and RT have no such field.
    ''' </summary>
    Public RupVPFItrnc As Single
    Public RloVPFItrnc As Single
    Public RupVCAPtrnc As Single
    Public RloVCAPtrnc As Single
    Public RupVOUTtrnc As Single
    Public RloVOUTtrnc As Single

    ''' <summary>
    ''' CAPScaleSmall is the only field that is not a Single.
    ''' </summary>
    Public CAPScaleSmall As Boolean
    Public VINUV As Single
    Public VINOV As Single
    Public VOUTUV As Single
    Public VOUTOV As Single
    Public IINOC As Single
    Public VCAPFB As Single
    Public VCAPUV As Single
    Public VCAPOV As Single
    Public ICHRGUC As Single
    Public VSHUNT As Single
    Public CAPESRPer As Single
    Public ESRHi As Single
    Public CAPLo As Single
    Public CAPUV As Single
    Public CAPOV As Single
    Public GPIUV As Single
    Public GPIOV As Single
    Public DTempCold As Single
    Public DTempHot As Single
End Class
