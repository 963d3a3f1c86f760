' COUNTER READERS
Public Class CounterReader

  ''' <summary>
  ''' Quarter bounds of the 16-bit raw range; a jump between the two outer quarters is treated as a
  ''' wrap past 65536.
  ''' </summary>
  Private Const BottomQuarterEnd As Integer = 2 ^ 14
  Private Const TopQuarterStart As Integer = 3 * 2 ^ 14
  Private Const RawRange As Integer = 2 ^ 16

  Private mSlot As Integer
  Private mNewValue As Integer
  Private mOldValue As Integer
  Private mMaxDelta As Integer = 500
  Private mValue As Integer

  Friend Sub New(ByVal Slot As Integer, ByVal MaxDelta As Integer)
    mSlot = Slot
    mMaxDelta = MaxDelta
    Reset()
  End Sub

  Friend Function ReadValue() As Integer
    mNewValue = CInt(Pribevel.Slots.ReadSlot_NoNan(mSlot))
    If mNewValue <> mOldValue Then
      Dim D As Integer = mValue + mNewValue - mOldValue
      ' Example: old 65400 and new 100 give D = mValue + 100 - 65400 + 65536 = mValue + 236.
      If mNewValue > TopQuarterStart And mOldValue < BottomQuarterEnd Then D -= RawRange
      If mNewValue < BottomQuarterEnd And mOldValue > TopQuarterStart Then D += RawRange
      mOldValue = mNewValue
      ' Only forward steps up to mMaxDelta count, but the raw baseline still moves, so a rejected
      ' jump is dropped.
      If D > mValue And D - mValue <= mMaxDelta Then mValue = D
    End If
    Return mValue
  End Function

  Friend Function ReadDeltaCounts() As Integer
    mNewValue = CInt(Pribevel.Slots.ReadSlot_NoNan(mSlot))
    If mNewValue <> mOldValue Then
      Dim D As Integer = mValue + mNewValue - mOldValue
      If mNewValue > TopQuarterStart And mOldValue < BottomQuarterEnd Then D -= RawRange
      If mNewValue < BottomQuarterEnd And mOldValue > TopQuarterStart Then D += RawRange
      mOldValue = mNewValue
      ' The step is returned if forward and within mMaxDelta, otherwise 0.
      D -= mValue
      If D > 0 And D <= mMaxDelta Then
        mValue = D
        Return D
      End If
    End If
    Return 0
  End Function

  ''' <summary>
  ''' The current raw reading becomes the baseline, so later steps are measured from it.
  ''' </summary>
  Friend Sub Reset()
    mNewValue = CInt(Pribevel.Slots.ReadSlot_NoNan(mSlot))
    mOldValue = mNewValue
    mValue = 0
  End Sub
End Class
