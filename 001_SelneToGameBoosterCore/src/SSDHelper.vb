' Holds the Win32 constants used to open a disk device and query it with DeviceIoControl. They
' cover access and sharing flags, the open mode, device types and IOCTL building parts, the
' seek-penalty property query, and the ATA data-in flag together with the word index of the
' nominal media rotation rate.
Public Module SSDHelper

#Region " PRIVATE CONSTANTS "

    ''' <summary>
    ''' GENERIC_READ and GENERIC_WRITE use the high bits and carry the UI suffix, so they are
    ''' UInteger values and do not become negative Integers.
    ''' </summary>
    Private Const GENERIC_READ As UInteger = &H80000000UI
    Private Const GENERIC_WRITE As UInteger = &H40000000UI
    Private Const FILE_SHARE_READ As UInteger = 1UI
    Private Const FILE_SHARE_WRITE As UInteger = 2UI
    Private Const OPEN_EXISTING As UInteger = 3UI
    Private Const FILE_ATTRIBUTE_NORMAL As UInteger = 128UI
    ''' <summary>
    ''' FILE_DEVICE_MASS_STORAGE and IOCTL_STORAGE_BASE share the value 45, just as
    ''' FILE_DEVICE_CONTROLLER and IOCTL_SCSI_BASE share the value 4.
    ''' </summary>
    Private Const FILE_DEVICE_MASS_STORAGE As UInteger = 45UI
    Private Const IOCTL_STORAGE_BASE As UInteger = 45UI
    Private Const FILE_DEVICE_CONTROLLER As UInteger = 4UI
    Private Const IOCTL_SCSI_BASE As UInteger = 4UI
    Private Const METHOD_BUFFERED As UInteger = 0UI
    Private Const FILE_ANY_ACCESS As UInteger = 0UI
    Private Const FILE_READ_ACCESS As UInteger = 1UI
    Private Const FILE_WRITE_ACCESS As UInteger = 2UI
    Private Const IOCTL_FUNCTION_CODE As UInteger = 86UI
    ''' <summary>
    ''' Asks the storage driver whether the device has a seek penalty; a drive that reports none
    ''' is commonly solid state.
    ''' </summary>
    Private Const StorageDeviceSeekPenaltyProperty As UInteger = 7UI
    Private Const PropertyStandardQuery As UInteger = 0UI
    Private Const ATA_FLAGS_DATA_IN As UInteger = 2UI
    ''' <summary>
    ''' ATA identify data is read as 16-bit words, so word 217 begins at byte offset 434 of the
    ''' returned buffer.
    ''' </summary>
    Private Const NOMINAL_MEDIA_ROTATION_RATE_WORD As Integer = 217

#End Region

End Module
