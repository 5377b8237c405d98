' Three severity levels for log entries: informational, warning and error.
Namespace Logger
Public Enum LogType
	LTInfo
	LTWarning
	LTError
End Enum
End Namespace
