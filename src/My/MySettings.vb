Namespace My

    '''<summary>
    ''' My.Settings için İlave Özel Olay İşleyicileri Kullanılabilir:
    '''  Ayar değişiyor olayı: SettingChangingEventHandler
    '''  Ayar değişmiş olayı: PropertyChangedEventHandler
    '''  Saving edilmeden önce meydana gelen olay: SettingsSavingEventHandler
    '''</summary>
    Partial Friend NotInheritable Class MySettings

    End Class

End Namespace
