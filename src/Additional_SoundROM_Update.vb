''' <summary>
''' Window for a slot's additional sound ROM. GoTo_UpdateROM on the main window hands it the slot
''' through these members and SoundROM_Demo.
''' </summary>
Public Class Additional_SoundROM_Update
    ''' <summary>
    ''' The slot number, 0 to 6.
    ''' </summary>
    Public demo_number_add As String
    ''' <summary>
    ''' The slot's image path, set only when the slot's choice is saved in the config file.
    ''' </summary>
    Public ExistSoundROM_Path As String
End Class
