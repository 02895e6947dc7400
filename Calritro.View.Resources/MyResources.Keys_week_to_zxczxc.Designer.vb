Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property week() As String
            Get
                Return ResourceManager.GetString("week", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weekly() As String
            Get
                Return ResourceManager.GetString("weekly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weekly_average() As String
            Get
                Return ResourceManager.GetString("weekly_average", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weeks_on() As String
            Get
                Return ResourceManager.GetString("weeks_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weight() As String
            Get
                Return ResourceManager.GetString("weight", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weight_kg() As String
            Get
                Return ResourceManager.GetString("weight_kg", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property weighted_average() As String
            Get
                Return ResourceManager.GetString("weighted_average", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property welcome_administrator() As String
            Get
                Return ResourceManager.GetString("welcome_administrator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property where_and_how() As String
            Get
                Return ResourceManager.GetString("where_and_how", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property which_rule_do_you_want_to_check() As String
            Get
                Return ResourceManager.GetString("which_rule_do_you_want_to_check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property who_is_collecting() As String
            Get
                Return ResourceManager.GetString("who_is_collecting", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property with_purchase_order() As String
            Get
                Return ResourceManager.GetString("with_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property with_return_pool() As String
            Get
                Return ResourceManager.GetString("with_return_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property with_trackable_details() As String
            Get
                Return ResourceManager.GetString("with_trackable_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property with_vat() As String
            Get
                Return ResourceManager.GetString("with_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property within_result() As String
            Get
                Return ResourceManager.GetString("within_result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property without_purchase_order() As String
            Get
                Return ResourceManager.GetString("without_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property wizard() As String
            Get
                Return ResourceManager.GetString("wizard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property wizards() As String
            Get
                Return ResourceManager.GetString("wizards", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property work_phone() As String
            Get
                Return ResourceManager.GetString("work_phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property workflow_process() As String
            Get
                Return ResourceManager.GetString("workflow_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property workflow_settings() As String
            Get
                Return ResourceManager.GetString("workflow_settings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property working_days() As String
            Get
                Return ResourceManager.GetString("working_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property worksheet() As String
            Get
                Return ResourceManager.GetString("worksheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property workstation() As String
            Get
                Return ResourceManager.GetString("workstation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property workstation_information() As String
            Get
                Return ResourceManager.GetString("workstation_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property workstation_name() As String
            Get
                Return ResourceManager.GetString("workstation_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property would_you_like_to_connect_this_item() As String
            Get
                Return ResourceManager.GetString("would_you_like_to_connect_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property wwwww() As String
            Get
                Return ResourceManager.GetString("wwwww", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property year() As String
            Get
                Return ResourceManager.GetString("year", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property years() As String
            Get
                Return ResourceManager.GetString("years", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property years_with_bank() As String
            Get
                Return ResourceManager.GetString("years_with_bank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property yes() As String
            Get
                Return ResourceManager.GetString("yes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property yes_rerun_the_update_now() As String
            Get
                Return ResourceManager.GetString("yes_rerun_the_update_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property yes_update_now() As String
            Get
                Return ResourceManager.GetString("yes_update_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_cannot_do_a_layaway_sale_without_any_products() As String
            Get
                Return ResourceManager.GetString("you_cannot_do_a_layaway_sale_without_any_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_do_not_have_privileges_to_process_this_function() As String
            Get
                Return ResourceManager.GetString("you_do_not_have_privileges_to_process_this_function", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_dont_have_rights_to_change_price_discount_and() As String
            Get
                Return ResourceManager.GetString("you_dont_have_rights_to_change_price_discount_and", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_dont_have_rights_to_change_price_discount_and_vat() As String
            Get
                Return ResourceManager.GetString("you_dont_have_rights_to_change_price_discount_and_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_have_not_completed_the_current_sale() As String
            Get
                Return ResourceManager.GetString("you_have_not_completed_the_current_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property you_have_not_completed_the_current_sale_do_you_want_to() As String
            Get
                Return ResourceManager.GetString("you_have_not_completed_the_current_sale_do_you_want_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property yr_business_plus__sharer__months() As String
            Get
                Return ResourceManager.GetString("yr_business_plus__sharer__months", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property yr_business_plus__sharer__months_userconnected() As String
            Get
                Return ResourceManager.GetString("yr_business_plus__sharer__months_userconnected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property z() As String
            Get
                Return ResourceManager.GetString("z", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property zxczxc() As String
            Get
                Return ResourceManager.GetString("zxczxc", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
