Option Strict On
Option Explicit On


Public Structure BradaVikSettings

    Public Const bradavik_POSAPI_in As String = "bradavik_POSAPI_in"

    Public Const bradavik_POSAPI_aktiv As String = "bradavik_POSAPI_aktiv"

    Public Const bradavik_POSAPI_restaurant_id As String = "bradavik_POSAPI_restaurant_id"

    Public Const bradavik_POSAPI_restaurant_username As String = "bradavik_POSAPI_restaurant_username"

    Public Const bradavik_POSAPI_restaurant_password As String = "bradavik_POSAPI_restaurant_password"

    Public Const bradavik_POSAPI_api_key As String = "bradavik_POSAPI_api_key"

    Public Const bradavik_POSAPI_api_url As String = "bradavik_POSAPI_api_url"

    Public Const bradavik_POSAPI_sandbox As String = "bradavik_POSAPI_sandbox"
End Structure

Public Structure HungryLamaSettings

    Public Const hungrylama_in As String = "hungrylama_in"

    Public Const hungrylama_aktiv As String = "hungrylama_aktiv"

    Public Const hungrylama_restaurant_id As String = "hungrylama_restaurant_id"

    Public Const hungrylama_restaurant_username As String = "hungrylama_restaurant_username"

    Public Const hungrylama_restaurant_password As String = "hungrylama_restaurant_password"

    Public Const hungrylama_api_url As String = "hungrylama_api_url"

    Public Const hungrylama_sandbox As String = "hungrylama_sandbox"
End Structure
Public Structure DeliveryHeroSettings

    Public Const DeliveryHero_POSPLUGIN_in As String = "DeliveryHero_POSPLUGIN_in"

    Public Const DeliveryHero_POSPLUGIN_aktiv As String = "DeliveryHero_POSPLUGIN_aktiv"

    Public Const DeliveryHero_POSPLUGIN_remote_id As String = "DeliveryHero_POSPLUGIN_restaurant_id"

    Public Const DeliveryHero_POSPLUGIN_restaurant_username As String = "DeliveryHero_POSPLUGIN_restaurant_username"

    Public Const DeliveryHero_POSPLUGIN_restaurant_password As String = "DeliveryHero_POSPLUGIN_restaurant_password"

    Public Const DeliveryHero_POSPLUGIN_api_key As String = "DeliveryHero_POSPLUGIN_api_key"

    Public Const DeliveryHero_POSPLUGIN_api_url As String = "DeliveryHero_POSPLUGIN_api_url"

    Public Const DeliveryHero_POSPLUGIN_sandbox As String = "DeliveryHero_POSPLUGIN_sandbox"

End Structure

Public Structure VIPSettings

    Public Const VIP_in As String = "VIP_in"

    Public Const VIP_api_url As String = "VIP_api_url"

    Public Const VIP_restaurant_id As String = "VIP_restaurant_id"

    Public Const VIPORDER_AKTIV As String = "VIPORDER_AKTIV"

    Public Const WEBORDER_LOGO_FILENAME As String = "WEBORDER_LOGO_FILENAME"

End Structure
