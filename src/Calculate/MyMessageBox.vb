' Maps enum members onto MsgBoxStyle.YesNo and the Yes and No MsgBoxResult values.
Namespace Calculate


Public Enum MyMessageBoxButtons
  Yes_No = MsgBoxStyle.YesNo
End Enum

Public Enum MyMessageBoxResult
  _Yes = MsgBoxResult.Yes
  _No = MsgBoxResult.No
End Enum
End Namespace
