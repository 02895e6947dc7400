Namespace My.Resources

    Partial Public Class MyResources

        ''' <summary>
        ''' The properties follow the alphabetical order of their keys. Add new entries in that
        ''' order so a key can be found next to its neighbours.
        ''' </summary>
        Public Shared ReadOnly Property MSG_product_line_is_fully_allocated() As String
            Get
                ' The key literal repeats the property name, but the two are not linked. Renaming
                ' the property keeps the old key. Changing the literal without a matching resource
                ' entry breaks only this message. The result goes back unchanged, with no null
                ' check and no fallback text. Whatever GetString yields for a missing key reaches
                ' the caller.
                Return ResourceManager.GetString("MSG_product_line_is_fully_allocated", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Each read makes a new GetString call with this key and resourceCulture, and the getter
        ''' keeps no copy of the text. If resourceCulture changes between two reads, the second read
        ''' can return different wording. Falling back from a specific culture to its parent and
        ''' then to the neutral resources happens inside ResourceManager, not in this getter.
        ''' </summary>
        Public Shared ReadOnly Property MSG_product_not_found() As String
            Get
                ' GetString matches the whole resource name. This key and the next one share the
                ' same opening characters, and the next one only adds "tariff". They therefore
                ' resolve to two separate entries, and neither read can return the other's text.
                Return ResourceManager.GetString("MSG_product_not_found", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends in "foundtariff" with no separator. The literal must match the resource
        ''' entry exactly, or the lookup misses.
        ''' </summary>
        Public Shared ReadOnly Property MSG_product_not_foundtariff() As String
            Get
                Return ResourceManager.GetString("MSG_product_not_foundtariff", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key sorts after the "MSG_product_not_..." keys. After "MSG_product", the underscore
        ''' (character code 95) comes before "s" (code 115). The same ordinal rule, with the
        ''' underscore ahead of every lowercase letter, places each key in this list and decides
        ''' where a new one goes.
        ''' </summary>
        Public Shared ReadOnly Property MSG_products_should_be_selected_before_achieving_this_status() As String
            Get
                ' The getter does not check the condition that the key describes. It only returns
                ' the stored text for the current culture. Deciding that no products are selected
                ' has to happen before this text is read.
                Return ResourceManager.GetString("MSG_products_should_be_selected_before_achieving_this_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_products_should_be_selected_to_receive() As String
            Get
                ' This key shares the stem "products_should_be_selected" with the key above, but
                ' it is its own resource entry. Each culture can word the two messages
                ' differently, and editing one entry leaves the other unchanged.
                Return ResourceManager.GetString("MSG_products_should_be_selected_to_receive", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key sorts ahead of the "MSG_prospects_..." keys because "prospect_" has an
        ''' underscore where they have "s". New singular "prospect_" keys belong here, not among the
        ''' plural ones that follow.
        ''' </summary>
        Public Shared ReadOnly Property MSG_prospect_status_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_prospect_status_cannot_be_blank", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A search of the code for the complete key finds only this property name, because the
        ''' literal below is written in two pieces. To find the lookup itself, search for one of the
        ''' pieces.
        ''' </summary>
        Public Shared ReadOnly Property MSG_prospects_have_already_been_allocated_and_allocation_might_get_lost_when_changing_the_allocation() As String
            Get
                ' The key is a single string split over two lines. "..._changing_th" &
                ' "e_allocation" joins into "..._changing_the_allocation", which is the same as
                ' the property name. When re-wrapping, add no space or underscore at the join, or
                ' the lookup key changes.
                Return ResourceManager.GetString("MSG_prospects_have_already_been_allocated_and_allocation_might_get_lost_when_changing_th" &
                        "e_allocation", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Like every property here, it is Shared and ReadOnly with only a Get. Callers read the
        ''' text through the class name but cannot assign it. Changing the wording means editing the
        ''' resource entry for each culture that has one.
        ''' </summary>
        Public Shared ReadOnly Property MSG_prospects_have_not_been_allocated_to_this_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_prospects_have_not_been_allocated_to_this_campaign", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This short key is looked up the same way as the long ones. The text comes back exactly
        ''' as stored, including any leading or trailing spaces or punctuation in the resource
        ''' entry. The getter does not trim it.
        ''' </summary>
        Public Shared ReadOnly Property MSG_purchase_orders() As String
            Get
                Return ResourceManager.GetString("MSG_purchase_orders", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' If an entry with this name exists but holds a non-string value, GetString throws instead
        ''' of returning text. Every entry reached through these properties must therefore be stored
        ''' as a string.
        ''' </summary>
        Public Shared ReadOnly Property MSG_quantity_not_in_correct_format() As String
            Get
                Return ResourceManager.GetString("MSG_quantity_not_in_correct_format", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and the next differ only in "entered" versus "selected". Each is a separate
        ''' lookup with its own text. Use the one whose wording matches the way the trackable items
        ''' were supplied to the check that fails.
        ''' </summary>
        Public Shared ReadOnly Property MSG_quantity_should_be_equal_to_the_number_of_entered_trackable_items() As String
            Get
                Return ResourceManager.GetString("MSG_quantity_should_be_equal_to_the_number_of_entered_trackable_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_quantity_should_be_equal_to_the_number_of_selected_trackable_items() As String
            Get
                Return ResourceManager.GetString("MSG_quantity_should_be_equal_to_the_number_of_selected_trackable_items", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The allocate and unallocate keys sort in that order because, right after
        ''' "quantity_to_be_", "a" comes before "u". The two messages are kept apart, so each
        ''' direction of the quantity change has its own wording.
        ''' </summary>
        Public Shared ReadOnly Property MSG_quantity_to_be_allocate_cannot_be_greater_than_the_available_quantity_to_allocate() As String
            Get
                Return ResourceManager.GetString("MSG_quantity_to_be_allocate_cannot_be_greater_than_the_available_quantity_to_allocate", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key uses "unallocate" twice, once before "cannot" and once at the end. The literal
        ''' must match the resource name character for character in both places.
        ''' </summary>
        Public Shared ReadOnly Property MSG_quantity_to_be_unallocate_cannot_be_greater_than_the_available_quantity_to_unallocate() As String
            Get
                Return ResourceManager.GetString("MSG_quantity_to_be_unallocate_cannot_be_greater_than_the_available_quantity_to_unallocate", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "query" keys sort after all the "quantity" keys because "qua" comes before "que".
        ''' MSG_query_cannot_be_blank and MSG_query_name_cannot_be_blank are distinct entries, even
        ''' though every word of the first appears in the second.
        ''' </summary>
        Public Shared ReadOnly Property MSG_query_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_query_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_query_name_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_query_name_cannot_be_blank", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "rate" sorts ahead of "receipt" because, at the second letter after "MSG_r", "a" comes
        ''' before "e".
        ''' </summary>
        Public Shared ReadOnly Property MSG_rate_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_rate_cannot_be_blank", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key describes a printing failure, but reading it involves no printing. The read can
        ''' only fail for resource reasons, for example when ResourceManager finds no usable
        ''' resources at all.
        ''' </summary>
        Public Shared ReadOnly Property MSG_receipt_printing_failed() As String
            Get
                Return ResourceManager.GetString("MSG_receipt_printing_failed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and the return-quantity keys further down all report a quantity over a limit.
        ''' Each is a separate entry, so rewording one limit message does not carry over to the
        ''' others.
        ''' </summary>
        Public Shared ReadOnly Property MSG_received_quantity_cannot_be_greater_than_outstanding_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_received_quantity_cannot_be_greater_than_outstanding_quantity", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends with "defined" and the text is returned as stored. Nothing about the
        ''' receiving site is read or checked here; the getter only takes the key and the culture.
        ''' </summary>
        Public Shared ReadOnly Property MSG_receiving_site_does_not_have_any_return_locations_defined() As String
            Get
                Return ResourceManager.GetString("MSG_receiving_site_does_not_have_any_return_locations_defined", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is worded as a question. GetString only returns the text, so how a yes or no
        ''' answer is handled is not decided in this getter.
        ''' </summary>
        Public Shared ReadOnly Property MSG_record_exist_do_you_want_to_update() As String
            Get
                Return ResourceManager.GetString("MSG_record_exist_do_you_want_to_update", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_records_successfully_exported and MSG_successfully_exported, further down, have
        ''' related wording. They are looked up independently and can hold different texts in any
        ''' culture.
        ''' </summary>
        Public Shared ReadOnly Property MSG_records_successfully_exported() As String
            Get
                Return ResourceManager.GetString("MSG_records_successfully_exported", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_reference sorts before the "refreshing" keys because after "ref" the letter "e"
        ''' comes before "r".
        ''' </summary>
        Public Shared ReadOnly Property MSG_reference() As String
            Get
                Return ResourceManager.GetString("MSG_reference", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Four "refreshing" keys follow in ordinal order: application, cache, data and sales. Each
        ''' is read on its own, and none of the texts is built from another.
        ''' </summary>
        Public Shared ReadOnly Property MSG_refreshing_application_data_please_wait() As String
            Get
                Return ResourceManager.GetString("MSG_refreshing_application_data_please_wait", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_refreshing_cache_data_please_wait_for_few_seconds() As String
            Get
                Return ResourceManager.GetString("MSG_refreshing_cache_data_please_wait_for_few_seconds", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_refreshing_data_please_wait() As String
            Get
                Return ResourceManager.GetString("MSG_refreshing_data_please_wait", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_refreshing_sales_data_please_wait() As String
            Get
                Return ResourceManager.GetString("MSG_refreshing_sales_data_please_wait", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "refund" sorts after all the "refreshing" keys because, at the fourth letter, "u"
        ''' follows "r".
        ''' </summary>
        Public Shared ReadOnly Property MSG_refund_not_allowed_for_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_refund_not_allowed_for_this_item", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and the release key below share the ending
        ''' "process_was_not_completed_successfully". Sharing that wording does not link them: each
        ''' resource entry is translated and looked up separately.
        ''' </summary>
        Public Shared ReadOnly Property MSG_reject_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_reject_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "reject_process" sorts before "reject_reasons" because "p" comes before "r". This entry
        ''' is a separate key from the process message, even though both start with "MSG_reject_".
        ''' </summary>
        Public Shared ReadOnly Property MSG_reject_reasons() As String
            Get
                Return ResourceManager.GetString("MSG_reject_reasons", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "release" sorts after "reject" because, after "MSG_re", "l" follows "j".
        ''' </summary>
        Public Shared ReadOnly Property MSG_release_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_release_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "remove" sorts after "release" and before "return" because of its third letter, "m".
        ''' That letter follows "l" and comes before "t".
        ''' </summary>
        Public Shared ReadOnly Property MSG_remove_this_network() As String
            Get
                Return ResourceManager.GetString("MSG_remove_this_network", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "return_period" sorts before "return_quantity" because "p" comes before "q".
        ''' </summary>
        Public Shared ReadOnly Property MSG_return_period_exceeded() As String
            Get
                Return ResourceManager.GetString("MSG_return_period_exceeded", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and MSG_return_quantity_cannot_exceed_the_quantity_in_return_pool, further
        ''' down, have overlapping meaning but are separate entries. Removing either resource entry
        ''' affects reads of that property only.
        ''' </summary>
        Public Shared ReadOnly Property MSG_return_quantity_cannot_be_greater_than_return_pool_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_return_quantity_cannot_be_greater_than_return_pool_quantity", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Of the three return-quantity keys, "cannot_be_greater" sorts first.
        ''' "exceed_the_invoiced" then comes before "exceed_the_quantity" because "i" comes before
        ''' "q".
        ''' </summary>
        Public Shared ReadOnly Property MSG_return_quantity_cannot_exceed_the_invoiced_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_return_quantity_cannot_exceed_the_invoiced_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_return_quantity_cannot_exceed_the_quantity_in_return_pool() As String
            Get
                Return ResourceManager.GetString("MSG_return_quantity_cannot_exceed_the_quantity_in_return_pool", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The two server keys match through "server_is_". "busy" sorts first because "b" comes
        ''' before "n".
        ''' </summary>
        Public Shared ReadOnly Property MSG_royal_mail_delivery_processing_server_is_busy() As String
            Get
                Return ResourceManager.GetString("MSG_royal_mail_delivery_processing_server_is_busy", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key contains "not_responded" and "system_timed_out" as written. Any change to these
        ''' words in the literal must be made in every culture's resource name too.
        ''' </summary>
        Public Shared ReadOnly Property MSG_royal_mail_delivery_processing_server_is_not_responded_system_timed_out() As String
            Get
                Return ResourceManager.GetString("MSG_royal_mail_delivery_processing_server_is_not_responded_system_timed_out", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends with "for" and has nothing after it. The getter appends nothing to the
        ''' stored text, so the returned string is only what the entry holds.
        ''' </summary>
        Public Shared ReadOnly Property MSG_sale_channels_are_not_available_for() As String
            Get
                Return ResourceManager.GetString("MSG_sale_channels_are_not_available_for", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_sale_order is a prefix of the cancel-process key below. Because the lookup uses the
        ''' whole name, reading this property never returns the cancel message.
        ''' </summary>
        Public Shared ReadOnly Property MSG_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sale_order_cancel_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_sale_order_cancel_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The text comes back unchanged. The getter does not compare any fields, so it cannot
        ''' detect a field chosen twice.
        ''' </summary>
        Public Shared ReadOnly Property MSG_same_field_is_selected_more_than_once() As String
            Get
                Return ResourceManager.GetString("MSG_same_field_is_selected_more_than_once", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Six keys here carry a "saved" message: MSG_saved, MSG_saved_successfully,
        ''' MSG_successfully_saved, MSG_successfully_saved_to_the_database, MSG_succssfully_saved
        ''' and MSG_sucessfully_saved. Each has its own entry, so changing one text leaves the other
        ''' five as they are.
        ''' </summary>
        Public Shared ReadOnly Property MSG_saved() As String
            Get
                Return ResourceManager.GetString("MSG_saved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_saved_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_saved_successfully", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key spells out the imaging architecture in full and ends with its initials, "wia".
        ''' The literal has to keep that exact ending to reach the entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_scanner_is_not_connected_or_its_not_compatible_with_windows_imaging_architecture_wia() As String
            Get
                Return ResourceManager.GetString("MSG_scanner_is_not_connected_or_its_not_compatible_with_windows_imaging_architecture_wia", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "script" sorts before "search" because, after "MSG_s", "c" comes before "e".
        ''' </summary>
        Public Shared ReadOnly Property MSG_script_cannot_be_empty() As String
            Get
                Return ResourceManager.GetString("MSG_script_cannot_be_empty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "search" sorts before "sec" because, after "se", "a" comes before "c".
        ''' </summary>
        Public Shared ReadOnly Property MSG_search_query_could_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_search_query_could_not_found", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "sec" sorts ahead of the "select" keys because, after "se", "c" comes before "l". Exact
        ''' matching means this short key never resolves to any longer entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_sec() As String
            Get
                Return ResourceManager.GetString("MSG_sec", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "select_a_" keys come before "select_an_" because, right after "select_a", the
        ''' underscore (code 95) comes before "n" (code 110).
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_a_channel_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_channel_to_proceed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "customerdealer" is one run-together word in both the property name and the key. Both
        ''' must keep that exact spelling to find the entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_a_customerdealer_type_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_customerdealer_type_to_proceed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "select_a_" keys sort by the word that follows: "customerdealer", "dealer",
        ''' "product" and "purchase". In "product_category_to_continue" and "to_remove", "c" comes
        ''' before "r".
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_a_dealer_then_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_dealer_then_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_a_product_category_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_product_category_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_a_product_category_to_remove() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_product_category_to_remove", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "select_a_purchase_order" sorts before "select_a_user" because "p" comes before "u".
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_a_purchase_order() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_a_user_for_the_site() As String
            Get
                Return ResourceManager.GetString("MSG_select_a_user_for_the_site", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "invoicecredit" is run together in the key. Copy it exactly when the entry is moved or
        ''' duplicated.
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_an_invoicecredit_note() As String
            Get
                Return ResourceManager.GetString("MSG_select_an_invoicecredit_note", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "select_an_invoicecredit" sorts before "select_an_order" because "i" comes before "o".
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_an_order_to_cancel() As String
            Get
                Return ResourceManager.GetString("MSG_select_an_order_to_cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_commission_statement_to_reverse() As String
            Get
                Return ResourceManager.GetString("MSG_select_commission_statement_to_reverse", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "select_orders_to_" keys are ordered by the word after "to_": assign, authorise,
        ''' cancel, complete, identity, reject and validate. "validate_failed" follows "validate"
        ''' because it extends it.
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_orders_to_assign_to_site() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_assign_to_site", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key spells "authorise" with an "s". Any culture's resource name must match this
        ''' exact spelling.
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_orders_to_authorise() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_authorise", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_orders_to_cancel() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_orders_to_complete() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_complete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_orders_to_identity_check() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_identity_check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_orders_to_reject() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_select_orders_to_validate() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_validate", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key extends MSG_select_orders_to_validate by "_failed". Exact matching keeps the
        ''' two lookups apart: each returns only its own entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_orders_to_validate_failed() As String
            Get
                Return ResourceManager.GetString("MSG_select_orders_to_validate_failed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "select_purchase_orders" sorts after "select_orders" because "p" follows "o".
        ''' </summary>
        Public Shared ReadOnly Property MSG_select_purchase_orders_to_release() As String
            Get
                Return ResourceManager.GetString("MSG_select_purchase_orders_to_release", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "selected_" keys come after every "select_" key. At the character after "select",
        ''' the underscore (95) comes before "e" (101).
        ''' </summary>
        Public Shared ReadOnly Property MSG_selected_amount_exceeds_the_outstanding_amount() As String
            Get
                Return ResourceManager.GetString("MSG_selected_amount_exceeds_the_outstanding_amount", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and MSG_selected_files_length_is_empty share the ending "length_is_empty".
        ''' "audio" sorts before "file" because "a" comes before "f".
        ''' </summary>
        Public Shared ReadOnly Property MSG_selected_audio_clips_length_is_empty() As String
            Get
                Return ResourceManager.GetString("MSG_selected_audio_clips_length_is_empty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is spelled "fileds". A text search for "fields" will not find this property, and
        ''' the literal must keep this spelling.
        ''' </summary>
        Public Shared ReadOnly Property MSG_selected_file_does_not_contain_fileds() As String
            Get
                Return ResourceManager.GetString("MSG_selected_file_does_not_contain_fileds", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_selected_files_length_is_empty() As String
            Get
                Return ResourceManager.GetString("MSG_selected_files_length_is_empty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "selected_item_already_" keys sort as "disconnected" then "returned". Each is a
        ''' separate entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_selected_item_already_disconnected() As String
            Get
                Return ResourceManager.GetString("MSG_selected_item_already_disconnected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_selected_item_already_returned() As String
            Get
                Return ResourceManager.GetString("MSG_selected_item_already_returned", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "selected_location" sorts after "selected_item" and before "selected_site" because of
        ''' the letters "i", "l" and "s".
        ''' </summary>
        Public Shared ReadOnly Property MSG_selected_location_does_not_have_sufficient_quantity_to_despatch() As String
            Get
                Return ResourceManager.GetString("MSG_selected_location_does_not_have_sufficient_quantity_to_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_selected_site_is_not_valid_for_cash_back_export_operation() As String
            Get
                Return ResourceManager.GetString("MSG_selected_site_is_not_valid_for_cash_back_export_operation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_selected_trackable_item_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_selected_trackable_item_not_found", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "service" sorts after every "selected_" key because, after "se", "r" follows "l".
        ''' </summary>
        Public Shared ReadOnly Property MSG_service_not_returning_any_data() As String
            Get
                Return ResourceManager.GetString("MSG_service_not_returning_any_data", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key contains "retun" where the keys above use "return". A search for "sale_return"
        ''' will not find it, and the literal must keep this spelling.
        ''' </summary>
        Public Shared ReadOnly Property MSG_show_sale_retun_search() As String
            Get
                Return ResourceManager.GetString("MSG_show_sale_retun_search", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The binbulk keys form two pairs. The "some_of_binbulk_" pair reports only existing
        ''' values. The "some_of_the_binbulk_" pair adds the blank case to its wording. Use the pair
        ''' whose text covers the check being made.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_of_binbulk_barcodes_are_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_binbulk_barcodes_are_already_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_of_binbulk_names_are_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_binbulk_names_are_already_existing", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_some_of_the is a prefix of several longer keys below. Because the lookup uses the
        ''' whole name, this read only ever returns its own short entry, and the getter adds nothing
        ''' after it.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_of_the() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_the", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_of_the_binbulk_barcodes_blank_or_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_the_binbulk_barcodes_blank_or_already_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_of_the_binbulk_names_blank_or_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_the_binbulk_names_blank_or_already_existing", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This entry is its own lookup. The getter reads no prospect state and only returns the
        ''' text stored under this key.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_of_the_changes_may_not_update_properly_since_prospect_is_currently_updating() As String
            Get
                Return ResourceManager.GetString("MSG_some_of_the_changes_may_not_update_properly_since_prospect_is_currently_updating", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_of_the_connections_you_have_selected_does_not_have_supplier_product_codes_definedtherefore_() As String
            Get
                ' This key ends with a trailing underscore after "definedtherefore". The
                ' underscore is part of the key, so dropping it misses the resource entry.
                Return ResourceManager.GetString("MSG_some_of_the_connections_you_have_selected_does_not_have_supplier_product_codes_definedtherefore_", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The print and reprint keys differ only in "print" versus "reprint". "print" sorts first
        ''' because "p" comes before "r".
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_pick_lists_failed_to_print_please_retry() As String
            Get
                Return ResourceManager.GetString("MSG_some_pick_lists_failed_to_print_please_retry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_pick_lists_failed_to_reprint_please_retry() As String
            Get
                Return ResourceManager.GetString("MSG_some_pick_lists_failed_to_reprint_please_retry", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "codesnames" is one run-together word in both the key and the property name. Copy it
        ''' exactly when moving or translating this entry.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_product_codesnames_already_exist() As String
            Get
                Return ResourceManager.GetString("MSG_some_product_codesnames_already_exist", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The productline keys sort by ordinal comparison. "productlineprice_values" comes before
        ''' "productlineprices" because the underscore (95) comes before "s" (115). "productlinevat"
        ''' comes last because "v" follows "p".
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_productlineprice_values_do_not_match_with_productunitprice() As String
            Get
                Return ResourceManager.GetString("MSG_some_productlineprice_values_do_not_match_with_productunitprice", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and the ones on either side differ only in their last words ("_and",
        ''' "_and_productqty", "_or"). Each is a separate lookup, so changing one text leaves the
        ''' others as they are.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_productlineprice_values_do_not_match_with_productunitprice_and() As String
            Get
                Return ResourceManager.GetString("MSG_some_productlineprice_values_do_not_match_with_productunitprice_and", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_productlineprices_do_not_match_with_productunitprice_and_productqty() As String
            Get
                Return ResourceManager.GetString("MSG_some_productlineprices_do_not_match_with_productunitprice_and_productqty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A separate key from the "_and" forms above. Pick the one whose resource text fits the
        ''' check being reported.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_productlineprices_do_not_match_with_productunitprice_or() As String
            Get
                Return ResourceManager.GetString("MSG_some_productlineprices_do_not_match_with_productunitprice_or", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_productlinevat_values_do_not_match_with_calritro_vat_values() As String
            Get
                Return ResourceManager.GetString("MSG_some_productlinevat_values_do_not_match_with_calritro_vat_values", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is spelled "seleced". That spelling places both "seleced" keys ahead of
        ''' MSG_some_selected_items_have_no_any_changes: at the sixth letter, "e" comes before "t".
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_seleced_items_do_not_have_quantity_to_reject() As String
            Get
                Return ResourceManager.GetString("MSG_some_seleced_items_do_not_have_quantity_to_reject", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Differs from the key above only by "undo_". Each is looked up on its own.
        ''' </summary>
        Public Shared ReadOnly Property MSG_some_seleced_items_do_not_have_quantity_to_undo_reject() As String
            Get
                Return ResourceManager.GetString("MSG_some_seleced_items_do_not_have_quantity_to_undo_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_some_selected_items_have_no_any_changes() As String
            Get
                Return ResourceManager.GetString("MSG_some_selected_items_have_no_any_changes", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "sorry_" keys sort as file, quantity, the and trackable. "the" comes before
        ''' "trackable" because "h" comes before "r".
        ''' </summary>
        Public Shared ReadOnly Property MSG_sorry_file_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_sorry_file_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sorry_quantity_cant_exceed_invoiced_quantity_quantity_will_be_set_to_invoiced_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_sorry_quantity_cant_exceed_invoiced_quantity_quantity_will_be_set_to_invoiced_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sorry_the_connection_activated_date_cannot_be_changed_thus_the_connection_components_have_been() As String
            Get
                ' The key ends at "have_been". The literal must stay exactly that length to match
                ' its resource entry.
                Return ResourceManager.GetString("MSG_sorry_the_connection_activated_date_cannot_be_changed_thus_the_connection_components_have_been", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key has two double underscores, one after "exceed" and one after "set_to". Both
        ''' belong to the key, and collapsing either to a single underscore changes the name
        ''' GetString looks for.
        ''' </summary>
        Public Shared ReadOnly Property MSG_sorry_trackable_item_received_quantity_must_not_exceed__will_be_set_to__anyway() As String
            Get
                Return ResourceManager.GetString("MSG_sorry_trackable_item_received_quantity_must_not_exceed__will_be_set_to__anyway", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "sp_name" sorts before "sp_parameter" because "n" comes before "p". Both come before
        ''' "sql" because the underscore comes before "q".
        ''' </summary>
        Public Shared ReadOnly Property MSG_sp_name_is_required_please_enter_a_sp_name() As String
            Get
                Return ResourceManager.GetString("MSG_sp_name_is_required_please_enter_a_sp_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sp_parameter_name_is_required_please_enter_a_sp_parameter_name() As String
            Get
                Return ResourceManager.GetString("MSG_sp_parameter_name_is_required_please_enter_a_sp_parameter_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sql_job_server_has_stoppedrestart_it_manually_or_run_job_later() As String
            Get
                ' "stoppedrestart" is run together in the key. Copy it exactly when moving or
                ' translating this entry.
                Return ResourceManager.GetString("MSG_sql_job_server_has_stoppedrestart_it_manually_or_run_job_later", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "staff" sorts before "stock" because, after "st", "a" comes before "o".
        ''' </summary>
        Public Shared ReadOnly Property MSG_staff_commission_module_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_staff_commission_module_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_stock_site_is_not_available_for() As String
            Get
                Return ResourceManager.GetString("MSG_stock_site_is_not_available_for", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A double underscore sits between "exceed" and "characters". Keep it as two characters in
        ''' the literal.
        ''' </summary>
        Public Shared ReadOnly Property MSG_subject_should_not_exceed__characters() As String
            Get
                Return ResourceManager.GetString("MSG_subject_should_not_exceed__characters", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "subsidy" sorts after "subject" because, after "sub", "s" follows "j". Both come before
        ''' "successfully" because "b" comes before "c".
        ''' </summary>
        Public Shared ReadOnly Property MSG_subsidy_margins_have_already_been_defined_do_you_wish_to_clear_those() As String
            Get
                Return ResourceManager.GetString("MSG_subsidy_margins_have_already_been_defined_do_you_wish_to_clear_those", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_calculated_volume_bonus_for_month() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_calculated_volume_bonus_for_month", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_successfully_canceled and MSG_successfully_cancelled differ by one "l" and are
        ''' separate entries. "canceled" sorts first because, where the two names differ, "e" (101)
        ''' comes before "l" (108).
        ''' </summary>
        Public Shared ReadOnly Property MSG_successfully_canceled() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_canceled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_cancelled() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_cancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_connected() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_connected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_deleted() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_deleted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_exported() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_exported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_printed() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_printed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_rejected() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_rejected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_reprinted() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_reprinted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_saved() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_saved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_saved_to_the_database() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_saved_to_the_database", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_undo_connected() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_undo_connected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_successfully_updated() As String
            Get
                Return ResourceManager.GetString("MSG_successfully_updated", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key sorts after all the "successfully_" keys. The two names agree through "succ",
        ''' and then "s" (115) follows "e" (101). A search for "successfully" does not find it.
        ''' </summary>
        Public Shared ReadOnly Property MSG_succssfully_saved() As String
            Get
                Return ResourceManager.GetString("MSG_succssfully_saved", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_sucessfully_deleted and MSG_sucessfully_saved differ from "successfully" at the
        ''' fourth letter, where they have "e" and it has "c". That places them after every "succ"
        ''' key.
        ''' </summary>
        Public Shared ReadOnly Property MSG_sucessfully_deleted() As String
            Get
                Return ResourceManager.GetString("MSG_sucessfully_deleted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_sucessfully_saved() As String
            Get
                Return ResourceManager.GetString("MSG_sucessfully_saved", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' MSG_supplier_link_failed is a prefix of the next key. Exact matching keeps this short
        ''' message from resolving to the longer one.
        ''' </summary>
        Public Shared ReadOnly Property MSG_supplier_link_failed() As String
            Get
                Return ResourceManager.GetString("MSG_supplier_link_failed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "properlydo" is run together in this key, and "founddo" is run together in the next.
        ''' Keep both exactly as written in each culture's resource name.
        ''' </summary>
        Public Shared ReadOnly Property MSG_supplier_link_failed_to_respond_properlydo_you_want_to_try_again() As String
            Get
                Return ResourceManager.GetString("MSG_supplier_link_failed_to_respond_properlydo_you_want_to_try_again", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_supplier_product_code_not_founddo_you_want_enter_now() As String
            Get
                Return ResourceManager.GetString("MSG_supplier_product_code_not_founddo_you_want_enter_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_supplier_purchase_order_number_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_supplier_purchase_order_number_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_supplier_reference_is_already_used_for_other_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_supplier_reference_is_already_used_for_other_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_symbol_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_symbol_cannot_be_blank", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "tariff" sorts before "test" because, after "t", "a" comes before "e". "is_not_included"
        ''' comes before "must_be" because "i" comes before "m".
        ''' </summary>
        Public Shared ReadOnly Property MSG_tariff_is_not_included_to_this_deal_cannot_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_tariff_is_not_included_to_this_deal_cannot_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_tariff_must_be_returned() As String
            Get
                Return ResourceManager.GetString("MSG_tariff_must_be_returned", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This short key is read like any other. Whatever its entry holds for the current culture
        ''' comes back unchanged.
        ''' </summary>
        Public Shared ReadOnly Property MSG_test() As String
            Get
                Return ResourceManager.GetString("MSG_test", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends with "untill" and has nothing after it. The getter appends nothing, such as
        ''' a date, to the stored text.
        ''' </summary>
        Public Shared ReadOnly Property MSG_the_current_lisence_number_is_valid_untill() As String
            Get
                Return ResourceManager.GetString("MSG_the_current_lisence_number_is_valid_untill", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_data_you_pasted_is_in_the_wrong_format_for_the_cell() As String
            Get
                Return ResourceManager.GetString("MSG_the_data_you_pasted_is_in_the_wrong_format_for_the_cell", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_date_of_birth_cannot_be_a_future_date() As String
            Get
                Return ResourceManager.GetString("MSG_the_date_of_birth_cannot_be_a_future_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "will_be_considered" sorts before "will_not_be" because "b" comes before "n".
        ''' </summary>
        Public Shared ReadOnly Property MSG_the_new_value_will_be_considered_for_all_sale_orders_and_credit_term_checks() As String
            Get
                Return ResourceManager.GetString("MSG_the_new_value_will_be_considered_for_all_sale_orders_and_credit_term_checks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_new_value_will_not_be_considered_for_existing_sale_orders() As String
            Get
                Return ResourceManager.GetString("MSG_the_new_value_will_not_be_considered_for_existing_sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_payment_list_is_empty() As String
            Get
                Return ResourceManager.GetString("MSG_the_payment_list_is_empty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_selected_connections_will_be_connected_upon_dispatch_completion() As String
            Get
                Return ResourceManager.GetString("MSG_the_selected_connections_will_be_connected_upon_dispatch_completion", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The two "the_selected_dealer" keys sort by "an_inactive" versus "not_approved", because
        ''' "a" comes before "n".
        ''' </summary>
        Public Shared ReadOnly Property MSG_the_selected_dealer_is_an_inactive_dealer() As String
            Get
                Return ResourceManager.GetString("MSG_the_selected_dealer_is_an_inactive_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_selected_dealer_is_not_approved_for_sales() As String
            Get
                Return ResourceManager.GetString("MSG_the_selected_dealer_is_not_approved_for_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_the_shift_is_already_closed_for_the_site_at_one_of_the_other_workstations() As String
            Get
                Return ResourceManager.GetString("MSG_the_shift_is_already_closed_for_the_site_at_one_of_the_other_workstations", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "there_are_no_" keys run from "any" through "users" in ordinal order. New ones go at
        ''' the point where their next letter fits.
        ''' </summary>
        Public Shared ReadOnly Property MSG_there_are_no_any_active_sales_chanels() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_any_active_sales_chanels", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "connectedpending" is run together in the key. It sorts before "connections_" because,
        ''' after "connect", "e" comes before "i".
        ''' </summary>
        Public Shared ReadOnly Property MSG_there_are_no_connectedpending_connections_to_view() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_connectedpending_connections_to_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_connections_to_edit() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_connections_to_edit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_connections_to_view() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_connections_to_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_dealers_with_bank_account() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_dealers_with_bank_account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_items_to_undo_reject() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_items_to_undo_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_matching_items() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_matching_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_sales_to_view() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_sales_to_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_tasks() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_tasks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_no_users_for_the_selected_site() As String
            Get
                Return ResourceManager.GetString("MSG_there_are_no_users_for_the_selected_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_there_are_one_or_more_items_which_have_not_generated_discrepancies_do_you_want_to_complete_revie() As String
            Get
                ' The key ends at "revie". Any culture's resource data must use this exact key for
                ' the lookup to succeed.
                Return ResourceManager.GetString("MSG_there_are_one_or_more_items_which_have_not_generated_discrepancies_do_you_want_to_complete_revie", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends with "attempting". The getter returns only the stored text and adds no
        ''' detail of what was being attempted.
        ''' </summary>
        Public Shared ReadOnly Property MSG_there_was_an_error_when_attempting() As String
            Get
                Return ResourceManager.GetString("MSG_there_was_an_error_when_attempting", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The "this_" keys follow the "there_" keys because, after "th", "i" follows "e". Within
        ''' "this_", the order is action, connection, dealer, is, job, module, product, total and
        ''' voucher.
        ''' </summary>
        Public Shared ReadOnly Property MSG_this_action_is_not_available_for_stock_take_requests() As String
            Get
                Return ResourceManager.GetString("MSG_this_action_is_not_available_for_stock_take_requests", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_connection_cannot_be_edit_do_you_want_to_view_the_connection() As String
            Get
                Return ResourceManager.GetString("MSG_this_connection_cannot_be_edit_do_you_want_to_view_the_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_connection_has_been_already_disconnected_and_clawed_back() As String
            Get
                Return ResourceManager.GetString("MSG_this_connection_has_been_already_disconnected_and_clawed_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_dealer_is_not_a_member_of_the_selected_network() As String
            Get
                Return ResourceManager.GetString("MSG_this_dealer_is_not_a_member_of_the_selected_network", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_is_not_a_valid_product() As String
            Get
                Return ResourceManager.GetString("MSG_this_is_not_a_valid_product", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key contains "runing" with one "n" and "nowplease" run together. Keep both exactly,
        ''' or the lookup misses.
        ''' </summary>
        Public Shared ReadOnly Property MSG_this_job_is_runing_nowplease_wait_for_a_moment() As String
            Get
                Return ResourceManager.GetString("MSG_this_job_is_runing_nowplease_wait_for_a_moment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_module_has_not_yet_been_enabled() As String
            Get
                Return ResourceManager.GetString("MSG_this_module_has_not_yet_been_enabled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_product_has_no_service_provider_cannot_be_added_to_the_connection() As String
            Get
                Return ResourceManager.GetString("MSG_this_product_has_no_service_provider_cannot_be_added_to_the_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_total_value_is_not_supported_by_the_system() As String
            Get
                Return ResourceManager.GetString("MSG_this_total_value_is_not_supported_by_the_system", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_this_voucher_is_cancelled() As String
            Get
                Return ResourceManager.GetString("MSG_this_voucher_is_cancelled", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key sorts after every "this_" key because, at the third letter, "r" follows "i".
        ''' Its "thr_uru" segment is used as written.
        ''' </summary>
        Public Shared ReadOnly Property MSG_thr_uru_service_address_is_empty() As String
            Get
                Return ResourceManager.GetString("MSG_thr_uru_service_address_is_empty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' "to_date" sorts before "to_value" because "d" comes before "v".
        ''' </summary>
        Public Shared ReadOnly Property MSG_to_date_should_be_greater_than_from_date() As String
            Get
                Return ResourceManager.GetString("MSG_to_date_should_be_greater_than_from_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This is the last key in the file by ordinal order. A new key that sorts after
        ''' "MSG_to_value_cannot_be_zero_value" goes below this property.
        ''' </summary>
        Public Shared ReadOnly Property MSG_to_value_cannot_be_zero_value() As String
            Get
                Return ResourceManager.GetString("MSG_to_value_cannot_be_zero_value", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
