''' <summary>
''' Lists the FTP operations that can be requested, plus zip and unzip actions.
''' </summary>
Public Enum FTPAction
	Upload
	Download
	DownloadLast
	List
End Enum

Public Enum ZipAction
	Zip
	Unzip
End Enum
