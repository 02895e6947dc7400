Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class MyResources

        ''' <summary>
        ''' Each property here reads its text on every access; nothing is cached in this class. Code
        ''' that stores the returned string keeps the old language after the UI culture or
        ''' resourceCulture changes, so re-read the property to pick up a switch.
        ''' </summary>
        Public Shared ReadOnly Property display_all_products_in_dealer_return() As String
            Get
                ' The literal is the resource entry name and must match it exactly, character for
                ' character. Renaming the property does not rename the key. If no entry with this
                ' name exists in the chosen culture, its parent cultures or the neutral resources,
                ' GetString returns Nothing rather than throwing.
                Return ResourceManager.GetString("display_all_products_in_dealer_return", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Shared and read-only: callers use MyResources.display_decision_makers_contact_info_only
        ''' without an instance. Its text can change only through the resource entries or the
        ''' culture passed to the lookup.
        ''' </summary>
        Public Shared ReadOnly Property display_decision_makers_contact_info_only() As String
            Get
                ' When resourceCulture is Nothing, GetString resolves against the calling thread's
                ' CurrentUICulture at the moment of the call. Two threads with different UI
                ' cultures can therefore get different text from this same line.
                Return ResourceManager.GetString("display_decision_makers_contact_info_only", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key "display_details" is short, so it is easy to confuse with other keys. The
        ''' property still matches only an entry with exactly this name, never one that merely
        ''' contains it.
        ''' </summary>
        Public Shared ReadOnly Property display_details() As String
            Get
                ' Fallback runs from the specific culture to its neutral parent and then to the
                ' neutral resources, returning the first match. For example, with fr-CA the lookup
                ' tries fr-CA, then fr, then the neutral set.
                Return ResourceManager.GetString("display_details", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key puts the same words in the reverse order from display_tariffs_for_handset
        ''' further down. The two are unrelated entries, and swapping the literals would swap the
        ''' text each caller shows.
        ''' </summary>
        Public Shared ReadOnly Property display_handsets_for_tariff() As String
            Get
                ' Nothing links this entry to display_tariffs_for_handset at runtime. A missing
                ' translation here falls back along its own culture chain without borrowing the
                ' other entry's text.
                Return ResourceManager.GetString("display_handsets_for_tariff", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A caller can write display_invoice_discount with or without the empty parentheses,
        ''' because the property takes no arguments.
        ''' </summary>
        Public Shared ReadOnly Property display_invoice_discount() As String
            Get
                ' Key comparison is case-sensitive unless ResourceManager.IgnoreCase is set. An
                ' entry stored as Display_Invoice_Discount would not satisfy this lookup.
                Return ResourceManager.GetString("display_invoice_discount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property display_only_active() As String
            Get
                ' The result can be Nothing. In Visual Basic, concatenating it with & gives an
                ' empty string, while calling a method such as Trim on it throws
                ' NullReferenceException.
                Return ResourceManager.GetString("display_only_active", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key shares its leading words with display_only_active above. GetString matches the
        ''' whole key, never a prefix, so neither entry stands in for the other.
        ''' </summary>
        Public Shared ReadOnly Property display_only_active_suppliers() As String
            Get
                ' Reading this property and display_only_active back to back returns two
                ' independent lookups. Each may resolve at a different fallback level if only one
                ' of them is translated for the current culture.
                Return ResourceManager.GetString("display_only_active_suppliers", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key names proposed quantity; the entry two properties below names purchased
        ''' quantity. They are separate strings with separate translations.
        ''' </summary>
        Public Shared ReadOnly Property display_only_positive_proposed_quantity_products() As String
            Get
                ' If the stored entry is not a string, for instance an image or another object,
                ' GetString throws InvalidOperationException instead of returning Nothing. The
                ' entry must be a string resource.
                Return ResourceManager.GetString("display_only_positive_proposed_quantity_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key differs from the one above only by the trailing 1. It is a separate resource
        ''' entry with its own text and translations, so editing one does not change the other.
        ''' </summary>
        Public Shared ReadOnly Property display_only_positive_proposed_quantity_products1() As String
            Get
                ' The suffixed key runs the same fallback chain as any other key. A culture that
                ' translates only the unsuffixed entry still shows the neutral text here.
                Return ResourceManager.GetString("display_only_positive_proposed_quantity_products1", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The only difference from the proposed-quantity keys is the word purchased. A typo
        ''' turning one key into the other would show the wrong label silently instead of failing.
        ''' </summary>
        Public Shared ReadOnly Property display_only_positive_purchased_quantity_products() As String
            Get
                ' Like every lookup in this class, the culture is passed as an argument on each
                ' call. Assigning resourceCulture between two reads changes the text the second
                ' read returns.
                Return ResourceManager.GetString("display_only_positive_purchased_quantity_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate entry from the key without the trailing 1. Each is translated and
        ''' looked up on its own.
        ''' </summary>
        Public Shared ReadOnly Property display_only_positive_purchased_quantity_products1() As String
            Get
                ' The trailing 1 is part of the literal. Dropping it here would quietly read the
                ' unsuffixed entry, which exists and so raises no error, only different text.
                Return ResourceManager.GetString("display_only_positive_purchased_quantity_products1", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key sits alphabetically among the display_only keys. Property order in the class
        ''' has no effect on lookup, so new entries can go anywhere without changing behaviour.
        ''' </summary>
        Public Shared ReadOnly Property display_only_supplied_products() As String
            Get
                ' If neither the requested culture nor any parent, including the neutral set, has
                ' a usable resource set, GetString throws MissingManifestResourceException.
                ' Returning Nothing happens only when resources exist but this key does not.
                Return ResourceManager.GetString("display_only_supplied_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key is read on demand like the others. A screen that shows it once and never
        ''' re-reads it keeps the first text for as long as the label lives.
        ''' </summary>
        Public Shared ReadOnly Property display_only_unallocated() As String
            Get
                ' Every call repeats the lookup. Reading it inside a loop over many rows costs one
                ' lookup per row, and hoisting the read above the loop fixes the culture for that
                ' loop.
                Return ResourceManager.GetString("display_only_unallocated", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The wording order in this key (outstanding before products_only) differs from the
        ''' display_only_ keys around it. Look for this literal as spelled when checking the
        ''' resource files.
        ''' </summary>
        Public Shared ReadOnly Property display_outstanding_products_only() As String
            Get
                ' The stored text is returned as-is, with no trimming, casing or escaping applied
                ' here.
                Return ResourceManager.GetString("display_outstanding_products_only", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' display_price_including is a separate entry from display_price_including_vat below.
        ''' Nothing is appended to the shorter key's text here, so any words that complete it come
        ''' from the caller.
        ''' </summary>
        Public Shared ReadOnly Property display_price_including() As String
            Get
                ' If the stored text is a fragment meant to be joined with other text, the joining
                ' and any spacing are the caller's job. This line returns exactly the stored
                ' characters.
                Return ResourceManager.GetString("display_price_including", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Adding the _vat suffix makes a different key. Removing display_price_including from the
        ''' resource files does not affect this property, and the reverse also holds.
        ''' </summary>
        Public Shared ReadOnly Property display_price_including_vat() As String
            Get
                ' A culture that translates display_price_including but not this entry shows
                ' translated text for one and neutral text for the other on the same screen.
                Return ResourceManager.GetString("display_price_including_vat", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and display_site_breakdown further down share the _breakdown ending, but they
        ''' are looked up independently.
        ''' </summary>
        Public Shared ReadOnly Property display_product_category_breakdown() As String
            Get
                ' GetString returns the string stored for the culture that matched. Unlike the
                ' per-call lookup, the content of the entry itself is fixed when the resources are
                ' built.
                Return ResourceManager.GetString("display_product_category_breakdown", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' display_products is also the tail of several longer keys in this class. Only an exact
        ''' match is read here, so those longer entries never supply its text.
        ''' </summary>
        Public Shared ReadOnly Property display_products() As String
            Get
                ' When the culture passed is the invariant culture, the lookup goes straight to
                ' the neutral resources and skips any satellite translations.
                Return ResourceManager.GetString("display_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key and display_products differ by the word received. Each needs its own entry in
        ''' every culture that should show translated text.
        ''' </summary>
        Public Shared ReadOnly Property display_received_products() As String
            Get
                Return ResourceManager.GetString("display_received_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key holds a label only. Any record count shown next to it is produced and placed by
        ''' the caller.
        ''' </summary>
        Public Shared ReadOnly Property display_records() As String
            Get
                ' If the text contains placeholders such as {0}, they are filled only if the
                ' caller passes the result to String.Format. This property does no formatting.
                Return ResourceManager.GetString("display_records", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The property returns the same text whatever the number of rows on screen. Any row count
        ''' is combined with it by the caller.
        ''' </summary>
        Public Shared ReadOnly Property display_row_count() As String
            Get
                ' A caller that passes this result to String.Format with a Nothing format string
                ' gets ArgumentNullException. Missing entries show up there rather than here.
                Return ResourceManager.GetString("display_row_count", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' display_site_breakdown and display_product_category_breakdown are separate keys, even
        ''' though they follow the same pattern.
        ''' </summary>
        Public Shared ReadOnly Property display_site_breakdown() As String
            Get
                ' The lookup carries no information about which site or category is on screen. It
                ' is the same text wherever it is used.
                Return ResourceManager.GetString("display_site_breakdown", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key says invoice, but the lookup has no connection to any invoice data. It returns
        ''' stored text only.
        ''' </summary>
        Public Shared ReadOnly Property display_site_logo_on_invoice() As String
            Get
                ' A missing satellite assembly for a culture is not an error here. The lookup
                ' falls back to the parent culture, and eventually to the neutral text, without
                ' throwing.
                Return ResourceManager.GetString("display_site_logo_on_invoice", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This is the mirror of display_handsets_for_tariff above. Check both literals when
        ''' renaming either entry, because the two are easy to swap by mistake.
        ''' </summary>
        Public Shared ReadOnly Property display_tariffs_for_handset() As String
            Get
                ' Because fallback is per key, this entry and its mirror can resolve at different
                ' levels for the same culture.
                Return ResourceManager.GetString("display_tariffs_for_handset", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key contains the words rate per day, but no rate is computed or inserted. The
        ''' property reads text only.
        ''' </summary>
        Public Shared ReadOnly Property display_the_latest_rate_per_day() As String
            Get
                ' A GetString call has no side effects visible to this class. Calling it
                ' repeatedly is harmless apart from the cost of each lookup.
                Return ResourceManager.GetString("display_the_latest_rate_per_day", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' dispute, dispute_status and dispute_total are three distinct keys. Sharing a stem gives
        ''' no fallback from one to another when an entry is missing.
        ''' </summary>
        Public Shared ReadOnly Property dispute() As String
            Get
                ' An entry whose stored value is an empty string is returned as an empty string,
                ' not as Nothing. A caller testing only for Nothing would treat it as present.
                Return ResourceManager.GetString("dispute", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' dispute_status returns label text only. Any status value displayed with it is not read
        ''' or chosen here.
        ''' </summary>
        Public Shared ReadOnly Property dispute_status() As String
            Get
                Return ResourceManager.GetString("dispute_status", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' dispute_total and disputed_amount below are separate entries with separate translations,
        ''' even if their texts read alike in one language.
        ''' </summary>
        Public Shared ReadOnly Property dispute_total() As String
            Get
                Return ResourceManager.GetString("dispute_total", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' disputed_amount differs from dispute_total in every word but the stem. Neither is used
        ''' as a fallback for the other.
        ''' </summary>
        Public Shared ReadOnly Property disputed_amount() As String
            Get
                Return ResourceManager.GetString("disputed_amount", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' disregard and disregarded are separate keys. A verb and its past tense are translated as
        ''' two independent strings.
        ''' </summary>
        Public Shared ReadOnly Property disregard() As String
            Get
                Return ResourceManager.GetString("disregard", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' disregarded also begins disregarded_quantity below. Only the exact key matches, so
        ''' extending one entry's text never changes the other.
        ''' </summary>
        Public Shared ReadOnly Property disregarded() As String
            Get
                Return ResourceManager.GetString("disregarded", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key ends in _quantity, but no quantity is read here. The property returns the label
        ''' text for whatever culture resolves.
        ''' </summary>
        Public Shared ReadOnly Property disregarded_quantity() As String
            Get
                Return ResourceManager.GetString("disregarded_quantity", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is kept exactly as the resource entry is named. Changing its spelling here
        ''' without renaming the entry in every resource file makes this property return Nothing.
        ''' </summary>
        Public Shared ReadOnly Property disregaring_connections() As String
            Get
                ' When checking whether this entry exists in a culture's resources, search for the
                ' literal as written here, not for the property name or a corrected spelling.
                Return ResourceManager.GetString("disregaring_connections", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' distribute_equally and distribute_proportionally are paired keys. Swapping the literals
        ''' would swap the visible texts without any error.
        ''' </summary>
        Public Shared ReadOnly Property distribute_equally() As String
            Get
                Return ResourceManager.GetString("distribute_equally", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Each of the four distribute_ keys is independent. Translating the _targets_ variants
        ''' does not translate these two.
        ''' </summary>
        Public Shared ReadOnly Property distribute_proportionally() As String
            Get
                Return ResourceManager.GetString("distribute_proportionally", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' distribute_targets_equally differs from distribute_equally only by the word targets.
        ''' Both need their own entries.
        ''' </summary>
        Public Shared ReadOnly Property distribute_targets_equally() As String
            Get
                Return ResourceManager.GetString("distribute_targets_equally", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' If this entry is missing in every level of the fallback chain, the property returns
        ''' Nothing while its siblings still return text. One screen can then show some labels blank
        ''' and others filled.
        ''' </summary>
        Public Shared ReadOnly Property distribute_targets_proportionally() As String
            Get
                Return ResourceManager.GetString("distribute_targets_proportionally", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' distribution is a single-word key and also the first word of
        ''' distribution_invoice_pending. Only the exact match is read.
        ''' </summary>
        Public Shared ReadOnly Property distribution() As String
            Get
                Return ResourceManager.GetString("distribution", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key reads as a status phrase, but no status is checked. The text is returned
        ''' unconditionally.
        ''' </summary>
        Public Shared ReadOnly Property distribution_invoice_pending() As String
            Get
                Return ResourceManager.GetString("distribution_invoice_pending", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_not_ask and dont_display_this_message_again are spelled with different contractions
        ''' in their keys. Search for each as written.
        ''' </summary>
        Public Shared ReadOnly Property do_not_ask() As String
            Get
                Return ResourceManager.GetString("do_not_ask", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The do_not_ keys form a set only by name. Each is a separate entry, and their order in
        ''' the class has no effect.
        ''' </summary>
        Public Shared ReadOnly Property do_not_connect() As String
            Get
                Return ResourceManager.GetString("do_not_connect", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key holds only a label; choosing whether an import happens is outside this property.
        ''' </summary>
        Public Shared ReadOnly Property do_not_import() As String
            Get
                Return ResourceManager.GetString("do_not_import", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Underscores in the key are literal characters. GetString does not treat them as spaces
        ''' or separators.
        ''' </summary>
        Public Shared ReadOnly Property do_not_use_shift() As String
            Get
                Return ResourceManager.GetString("do_not_use_shift", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key, like the do_you_ keys below, holds question text. The answer buttons and what
        ''' happens on each answer belong to whatever shows the text, not to this lookup.
        ''' </summary>
        Public Shared ReadOnly Property do_you_accept_partial_deliveries() As String
            Get
                Return ResourceManager.GetString("do_you_accept_partial_deliveries", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' credited and debited are the only words that differ between this key and the next.
        ''' Swapping the literals would ask the opposite question for the same action, with nothing
        ''' here to catch it.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_the_outstanding_amount_to_be_credited_to_the_customers_account() As String
            Get
                Return ResourceManager.GetString("do_you_want_the_outstanding_amount_to_be_credited_to_the_customers_account", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' If the debited entry is missing for a culture but the credited one is present, the two
        ''' prompts may appear in different languages. Each entry falls back on its own.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_the_outstanding_amount_to_be_debited_to_the_customers_account() As String
            Get
                Return ResourceManager.GetString("do_you_want_the_outstanding_amount_to_be_debited_to_the_customers_account", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The text is fetched fresh on every read. A dialog built once keeps whatever text this
        ''' returned when it was built.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_add_main_tariff() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_add_main_tariff", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_you_want_to_add_this_item holds only the question text. Any item name shown with it
        ''' is combined by the caller.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_add_this_item() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_add_this_item", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key names authorising, but no permission check runs here. Reading this property
        ''' grants or refuses nothing.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_authorise() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_authorise", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_you_want_to_cancel_this_sale, do_you_want_to_close_the_sale and
        ''' do_you_want_to_complete_the_sale are three different keys. Close and complete are not
        ''' aliases of each other at lookup time.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_cancel_this_sale() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_cancel_this_sale", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A lookup for this key never returns the text of do_you_want_to_complete_the_sale, even
        ''' when this entry is missing. The result is Nothing in that case.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_close_the_sale() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_close_the_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property do_you_want_to_complete_the_sale() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_complete_the_sale", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_you_want_to_connect and do_you_want_to_continue differ after the shared
        ''' do_you_want_to_con prefix. A one-word slip between them points at the other entry.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_connect() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_connect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property do_you_want_to_continue() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_continue", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The whole literal, every word of it, is the key. Shortening the name in the resource
        ''' files without shortening it here returns Nothing.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_continue_with_this_sale_by_adding_discrepancy() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_continue_with_this_sale_by_adding_discrepancy", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key reads like the start of a sentence. Any words that finish it are not added
        ''' here, so the caller supplies the rest and the spacing between the parts.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_delete_the() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_delete_the", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This is a complete question in its own entry, separate from the shorter
        ''' do_you_want_to_delete_the fragment above.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_delete_the_selected_connection() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_delete_the_selected_connection", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_you_want_to_make_a_payment only supplies the prompt; no payment state is read or
        ''' changed by the lookup.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_make_a_payment() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_make_a_payment", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Reading this text starts nothing, since the property only returns a string.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_run_the_update_anyway() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_run_the_update_anyway", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Reading this text saves nothing; the property only returns the stored question.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_save_the_changes() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_save_the_changes", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is long but is compared in full. Missing text for this key leaves the caller
        ''' with Nothing where a prompt was expected.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_setup_pick_list_printer_now_to_continue_printing() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_setup_pick_list_printer_now_to_continue_printing", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' receiptreport is written as one word in this key. The lookup uses that joined spelling
        ''' exactly, so a version with an underscore between the words would be a different entry.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_setup_receiptreport_printers_now() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_setup_receiptreport_printers_now", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' do_you_want_to_update_now and the download_and_update_ keys further down are independent
        ''' entries, even though they cover related wording.
        ''' </summary>
        Public Shared ReadOnly Property do_you_want_to_update_now() As String
            Get
                Return ResourceManager.GetString("do_you_want_to_update_now", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key uses wish where the neighbouring keys use want. Search for it as spelled.
        ''' </summary>
        Public Shared ReadOnly Property do_you_wish_to_override() As String
            Get
                Return ResourceManager.GetString("do_you_wish_to_override", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' document, documents and documents1 are three separate keys. The singular form gives no
        ''' fallback for the plurals.
        ''' </summary>
        Public Shared ReadOnly Property document() As String
            Get
                Return ResourceManager.GetString("document", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key document_browse names an action, but the lookup opens nothing and returns only
        ''' text.
        ''' </summary>
        Public Shared ReadOnly Property document_browse() As String
            Get
                Return ResourceManager.GetString("document_browse", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' A pending status shown with this label comes from the caller. The entry holds fixed
        ''' text.
        ''' </summary>
        Public Shared ReadOnly Property document_printing_pending() As String
            Get
                Return ResourceManager.GetString("document_printing_pending", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' documents and documents1 may hold the same or different text per culture. Nothing here
        ''' keeps them in step.
        ''' </summary>
        Public Shared ReadOnly Property documents() As String
            Get
                Return ResourceManager.GetString("documents", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key is distinct from "documents". Both must exist in the resource files, and
        ''' changing the text of one leaves the other untouched.
        ''' </summary>
        Public Shared ReadOnly Property documents1() As String
            Get
                ' Removing the documents entry from the resource files does not affect this
                ' lookup, which reads only the suffixed key.
                Return ResourceManager.GetString("documents1", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' domain and email_domain further down are independent keys. The shorter one is not a
        ''' fallback for the longer.
        ''' </summary>
        Public Shared ReadOnly Property domain() As String
            Get
                Return ResourceManager.GetString("domain", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' dont in this key has no apostrophe. Resource names here use plain underscored words, and
        ''' the exact spelling is what matches.
        ''' </summary>
        Public Shared ReadOnly Property dont_display_this_message_again() As String
            Get
                Return ResourceManager.GetString("dont_display_this_message_again", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key holds instruction text only. The double-click handling it refers to is not tied
        ''' to this property.
        ''' </summary>
        Public Shared ReadOnly Property double_click_to_change_supplier_product_code() As String
            Get
                Return ResourceManager.GetString("double_click_to_change_supplier_product_code", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' download_and_update_later and download_and_update_now are paired keys. Swapping their
        ''' literals would swap the visible choices silently.
        ''' </summary>
        Public Shared ReadOnly Property download_and_update_later() As String
            Get
                Return ResourceManager.GetString("download_and_update_later", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Returning the label starts no download. The property returns the stored text whatever
        ''' state an update is in.
        ''' </summary>
        Public Shared ReadOnly Property download_and_update_now() As String
            Get
                Return ResourceManager.GetString("download_and_update_now", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The _pending suffix makes this a different entry from document_printing_pending and
        ''' distribution_invoice_pending. No pending keys share text.
        ''' </summary>
        Public Shared ReadOnly Property download_pending() As String
            Get
                Return ResourceManager.GetString("download_pending", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' dpoint is kept as written in the key. Match that spelling when adding the entry to a new
        ''' culture's resources.
        ''' </summary>
        Public Shared ReadOnly Property download_products_from_dpoint() As String
            Get
                Return ResourceManager.GetString("download_products_from_dpoint", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Long sentence-like keys are still single entries. The text may differ in length from the
        ''' key, but the key must match exactly.
        ''' </summary>
        Public Shared ReadOnly Property download_rrp_selling_price_of_selected_product_will_be_updated() As String
            Get
                Return ResourceManager.GetString("download_rrp_selling_price_of_selected_product_will_be_updated", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' download_schedule_history returns a label only. No history is loaded by reading it.
        ''' </summary>
        Public Shared ReadOnly Property download_schedule_history() As String
            Get
                Return ResourceManager.GetString("download_schedule_history", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' downloaded_products and download_products_from_dpoint share words but are distinct
        ''' entries with separate translations.
        ''' </summary>
        Public Shared ReadOnly Property downloaded_products() As String
            Get
                Return ResourceManager.GetString("downloaded_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' due_as_at reads like a prefix for a date. No date is added here, so the caller places
        ''' any date next to the returned text.
        ''' </summary>
        Public Shared ReadOnly Property due_as_at() As String
            Get
                Return ResourceManager.GetString("due_as_at", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' due_date_from has no matching due_date_to key among these properties. Any paired "to"
        ''' label comes from elsewhere.
        ''' </summary>
        Public Shared ReadOnly Property due_date_from() As String
            Get
                Return ResourceManager.GetString("due_date_from", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key names a main period, but no period is calculated. The text is fixed per culture.
        ''' </summary>
        Public Shared ReadOnly Property due_for_the_main_period() As String
            Get
                Return ResourceManager.GetString("due_for_the_main_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property duplicate_numbers__post_codes() As String
            Get
                ' The double underscore is part of the stored name. GetString does no
                ' normalisation of underscores or spaces, so duplicate_numbers_post_codes with one
                ' underscore would not match.
                Return ResourceManager.GetString("duplicate_numbers__post_codes", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key differs from the one above only by the double underscore. The two are
        ''' independent entries, and removing either entry makes its own property return Nothing.
        ''' </summary>
        Public Shared ReadOnly Property duplicate_numberspost_codes() As String
            Get
                Return ResourceManager.GetString("duplicate_numberspost_codes", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' duplicate_suspected is a status label. No duplicate check runs when it is read.
        ''' </summary>
        Public Shared ReadOnly Property duplicate_suspected() As String
            Get
                Return ResourceManager.GetString("duplicate_suspected", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' duplicate_validation_rule only supplies the label text. No rule is evaluated by the
        ''' lookup.
        ''' </summary>
        Public Shared ReadOnly Property duplicate_validation_rule() As String
            Get
                Return ResourceManager.GetString("duplicate_validation_rule", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key spells authorized with a z, while the next key spells authorisation with an s.
        ''' Search for each exactly as written.
        ''' </summary>
        Public Shared ReadOnly Property duplicates_found_and_authorized() As String
            Get
                Return ResourceManager.GetString("duplicates_found_and_authorized", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' These two duplicates_found_ keys are separate entries. A caller choosing between them
        ''' picks which text appears. The property itself makes no choice.
        ''' </summary>
        Public Shared ReadOnly Property duplicates_found_requires_authorisation() As String
            Get
                Return ResourceManager.GetString("duplicates_found_requires_authorisation", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' duration is the stem of three longer keys below. None of them falls back to this entry
        ''' when missing.
        ''' </summary>
        Public Shared ReadOnly Property duration() As String
            Get
                Return ResourceManager.GetString("duration", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' duration_at_address and duration_with_employer differ after the shared stem. Each needs
        ''' its own translations.
        ''' </summary>
        Public Shared ReadOnly Property duration_at_address() As String
            Get
                Return ResourceManager.GetString("duration_at_address", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key mentions days, but no unit conversion or count happens here. The returned text
        ''' is a fixed label.
        ''' </summary>
        Public Shared ReadOnly Property duration_days() As String
            Get
                Return ResourceManager.GetString("duration_days", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' If this entry resolves at the neutral level while its siblings are translated, one form
        ''' can show mixed languages. Fallback is decided per key.
        ''' </summary>
        Public Shared ReadOnly Property duration_with_employer() As String
            Get
                Return ResourceManager.GetString("duration_with_employer", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This reads the entry named "e", like every other property here.
        ''' </summary>
        Public Shared ReadOnly Property e() As String
            Get
                ' Being one character, this key is case-sensitive like the rest, so an entry named
                ' E would not be found here unless IgnoreCase is set.
                Return ResourceManager.GetString("e", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' early_clock_out_reason and early_reason are separate keys. The shorter one does not
        ''' stand in when the longer is missing.
        ''' </summary>
        Public Shared ReadOnly Property early_clock_out_reason() As String
            Get
                Return ResourceManager.GetString("early_clock_out_reason", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' early_reason is a short label key. It is returned unchanged whatever clock time is
        ''' involved.
        ''' </summary>
        Public Shared ReadOnly Property early_reason() As String
            Get
                Return ResourceManager.GetString("early_reason", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The ebusiness_ keys are a set by name only. Each reads its own entry, and the property
        ''' order does not group them at runtime.
        ''' </summary>
        Public Shared ReadOnly Property ebusiness_address() As String
            Get
                Return ResourceManager.GetString("ebusiness_address", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Delivery note and despatch note are two separate keys here, even if they translate to
        ''' the same words in some languages.
        ''' </summary>
        Public Shared ReadOnly Property ebusiness_delivery_note_format() As String
            Get
                Return ResourceManager.GetString("ebusiness_delivery_note_format", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' ebusiness_despatch_note_format uses despatch, not dispatch. Match that spelling in every
        ''' resource file.
        ''' </summary>
        Public Shared ReadOnly Property ebusiness_despatch_note_format() As String
            Get
                Return ResourceManager.GetString("ebusiness_despatch_note_format", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' ebusiness_invoice_format returns a label only; no format is applied to any invoice by
        ''' reading it.
        ''' </summary>
        Public Shared ReadOnly Property ebusiness_invoice_format() As String
            Get
                Return ResourceManager.GetString("ebusiness_invoice_format", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' po appears in lower case in the key. Because the lookup is case-sensitive, an entry
        ''' named ebusiness_PO_format would not be found.
        ''' </summary>
        Public Shared ReadOnly Property ebusiness_po_format() As String
            Get
                Return ResourceManager.GetString("ebusiness_po_format", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit is the stem of many keys below. Each longer edit_ key is independent and never
        ''' reads this entry.
        ''' </summary>
        Public Shared ReadOnly Property edit() As String
            Get
                Return ResourceManager.GetString("edit", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_accelerator is a separate entry from edit. Any access-key marking in the stored
        ''' text is returned as-is and not interpreted here.
        ''' </summary>
        Public Shared ReadOnly Property edit_accelerator() As String
            Get
                Return ResourceManager.GetString("edit_accelerator", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_agreement_reference and edit_upgrade_reference share a pattern but not an entry.
        ''' </summary>
        Public Shared ReadOnly Property edit_agreement_reference() As String
            Get
                Return ResourceManager.GetString("edit_agreement_reference", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' cash_back is split with an underscore in this key. The joined form cashback would be a
        ''' different entry.
        ''' </summary>
        Public Shared ReadOnly Property edit_cash_back() As String
            Get
                Return ResourceManager.GetString("edit_cash_back", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_connection and edit_connections are singular and plural keys, and each needs its
        ''' own entry.
        ''' </summary>
        Public Shared ReadOnly Property edit_connection() As String
            Get
                Return ResourceManager.GetString("edit_connection", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is long but ordinary. An entry missing in a culture falls back to the neutral
        ''' text, or returns Nothing if the neutral set lacks it too.
        ''' </summary>
        Public Shared ReadOnly Property edit_connection_import_configuration() As String
            Get
                Return ResourceManager.GetString("edit_connection_import_configuration", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_connections differs from edit_connection only by the trailing s. A one-letter slip
        ''' points at the other entry without any error.
        ''' </summary>
        Public Shared ReadOnly Property edit_connections() As String
            Get
                Return ResourceManager.GetString("edit_connections", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_cost and estimated_cost further down are independent entries.
        ''' </summary>
        Public Shared ReadOnly Property edit_cost() As String
            Get
                Return ResourceManager.GetString("edit_cost", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_details and display_details are separate keys. Translating one does not translate
        ''' the other.
        ''' </summary>
        Public Shared ReadOnly Property edit_details() As String
            Get
                Return ResourceManager.GetString("edit_details", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exchange_rate also appears as its own key further down. This edit_ form is a separate
        ''' entry.
        ''' </summary>
        Public Shared ReadOnly Property edit_exchange_rate() As String
            Get
                Return ResourceManager.GetString("edit_exchange_rate", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_free_text and edit_note are independent, even where their texts overlap.
        ''' </summary>
        Public Shared ReadOnly Property edit_free_text() As String
            Get
                Return ResourceManager.GetString("edit_free_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property edit_note() As String
            Get
                Return ResourceManager.GetString("edit_note", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' pac is lower case in the key, and the case-sensitive lookup requires that spelling.
        ''' </summary>
        Public Shared ReadOnly Property edit_pac_number() As String
            Get
                Return ResourceManager.GetString("edit_pac_number", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_phone_number returns a fixed label. No phone number value is read here.
        ''' </summary>
        Public Shared ReadOnly Property edit_phone_number() As String
            Get
                Return ResourceManager.GetString("edit_phone_number", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_price is a separate entry from edit_price__discount__vat and edit_price_protection.
        ''' Neither longer key falls back to it.
        ''' </summary>
        Public Shared ReadOnly Property edit_price() As String
            Get
                Return ResourceManager.GetString("edit_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property edit_price__discount__vat() As String
            Get
                ' The two double underscores in this key must appear in every resource file
                ' exactly as here. With single underscores the lookup returns Nothing.
                Return ResourceManager.GetString("edit_price__discount__vat", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_price_protection uses a single underscore between each word, unlike the key two
        ''' properties above.
        ''' </summary>
        Public Shared ReadOnly Property edit_price_protection() As String
            Get
                Return ResourceManager.GetString("edit_price_protection", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_trackable and edit_trackable_item are two entries. Only the exact literal decides
        ''' which is read.
        ''' </summary>
        Public Shared ReadOnly Property edit_trackable() As String
            Get
                Return ResourceManager.GetString("edit_trackable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property edit_trackable_item() As String
            Get
                Return ResourceManager.GetString("edit_trackable_item", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key names an unknown tariff, but no tariff is looked up. Only the text entry is
        ''' read.
        ''' </summary>
        Public Shared ReadOnly Property edit_unknown_tariff() As String
            Get
                Return ResourceManager.GetString("edit_unknown_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property edit_upgrade_reference() As String
            Get
                Return ResourceManager.GetString("edit_upgrade_reference", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' edit_user and edit_user_name are separate keys. The longer does not fall back to the
        ''' shorter.
        ''' </summary>
        Public Shared ReadOnly Property edit_user() As String
            Get
                Return ResourceManager.GetString("edit_user", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property edit_user_name() As String
            Get
                Return ResourceManager.GetString("edit_user_name", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' effective_by and effective_date are independent entries that share only their first
        ''' word.
        ''' </summary>
        Public Shared ReadOnly Property effective_by() As String
            Get
                Return ResourceManager.GetString("effective_by", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' effective_date and effectivedate are both present. Which text a screen shows depends on
        ''' which literal its property reads.
        ''' </summary>
        Public Shared ReadOnly Property effective_date() As String
            Get
                Return ResourceManager.GetString("effective_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key joins two date labels in one entry. The whole phrase is one string, not two
        ''' lookups.
        ''' </summary>
        Public Shared ReadOnly Property effective_date_price_dropped_date() As String
            Get
                Return ResourceManager.GetString("effective_date_price_dropped_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key is distinct from "effective_date". Each needs its own entry in every culture
        ''' that should show translated text.
        ''' </summary>
        Public Shared ReadOnly Property effectivedate() As String
            Get
                Return ResourceManager.GetString("effectivedate", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' element_type returns a fixed label, so no type is inspected here.
        ''' </summary>
        Public Shared ReadOnly Property element_type() As String
            Get
                Return ResourceManager.GetString("element_type", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' email is a one-word key with a suffixed twin, email1. Both are read with the same
        ''' culture rules.
        ''' </summary>
        Public Shared ReadOnly Property email() As String
            Get
                Return ResourceManager.GetString("email", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' email_address and ebusiness_address are separate keys, even though both end in address.
        ''' </summary>
        Public Shared ReadOnly Property email_address() As String
            Get
                Return ResourceManager.GetString("email_address", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' email_domain is independent of the plain domain key.
        ''' </summary>
        Public Shared ReadOnly Property email_domain() As String
            Get
                Return ResourceManager.GetString("email_domain", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' email_invoice returns label text only and sends nothing.
        ''' </summary>
        Public Shared ReadOnly Property email_invoice() As String
            Get
                Return ResourceManager.GetString("email_invoice", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' email_preview returns label text only. No message is built by reading it.
        ''' </summary>
        Public Shared ReadOnly Property email_preview() As String
            Get
                Return ResourceManager.GetString("email_preview", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key is distinct from "email". The two are looked up separately, so translating one
        ''' does not translate the other.
        ''' </summary>
        Public Shared ReadOnly Property email1() As String
            Get
                Return ResourceManager.GetString("email1", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' emailing is a separate entry from email and email1. The -ing form is not derived from
        ''' them.
        ''' </summary>
        Public Shared ReadOnly Property emailing() As String
            Get
                Return ResourceManager.GetString("emailing", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' invoiceself and billcredit are joined without underscores in this key. The lookup needs
        ''' that exact joined spelling.
        ''' </summary>
        Public Shared ReadOnly Property emailing_invoiceself_billcredit_note() As String
            Get
                Return ResourceManager.GetString("emailing_invoiceself_billcredit_note", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' emailprint is one joined word here, and the key must match it exactly.
        ''' </summary>
        Public Shared ReadOnly Property emailprint_detailed_selfbill() As String
            Get
                Return ResourceManager.GetString("emailprint_detailed_selfbill", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' employee is the stem of several keys below. None of them reads this entry when missing.
        ''' </summary>
        Public Shared ReadOnly Property employee() As String
            Get
                Return ResourceManager.GetString("employee", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' employee_category and employment_type are distinct keys. employee and employment differ
        ''' in the middle of the word.
        ''' </summary>
        Public Shared ReadOnly Property employee_category() As String
            Get
                Return ResourceManager.GetString("employee_category", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' employee_count holds a label. Any number shown with it is placed by the caller.
        ''' </summary>
        Public Shared ReadOnly Property employee_count() As String
            Get
                Return ResourceManager.GetString("employee_count", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property employee_detail() As String
            Get
                Return ResourceManager.GetString("employee_detail", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' employee_targets is unrelated at lookup time to the distribute_targets_ keys above.
        ''' </summary>
        Public Shared ReadOnly Property employee_targets() As String
            Get
                Return ResourceManager.GetString("employee_targets", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' employment_status and employment_type share a stem but are read as two entries.
        ''' </summary>
        Public Shared ReadOnly Property employment_status() As String
            Get
                Return ResourceManager.GetString("employment_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property employment_type() As String
            Get
                Return ResourceManager.GetString("employment_type", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' enable has no matching disable key among these properties. Only this exact entry is
        ''' read.
        ''' </summary>
        Public Shared ReadOnly Property enable() As String
            Get
                Return ResourceManager.GetString("enable", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' end_date returns a fixed label, not a date value.
        ''' </summary>
        Public Shared ReadOnly Property end_date() As String
            Get
                Return ResourceManager.GetString("end_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key names a reconciliation, but no figures are reconciled here. Only the text is
        ''' read.
        ''' </summary>
        Public Shared ReadOnly Property end_of_shift_reconciliation() As String
            Get
                Return ResourceManager.GetString("end_of_shift_reconciliation", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' enquire uses the spelling with e. An inquire_ spelling would be a different entry.
        ''' </summary>
        Public Shared ReadOnly Property enquire_with_network() As String
            Get
                Return ResourceManager.GetString("enquire_with_network", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' enter_parameter_values returns prompt text only. No values are collected by reading it.
        ''' </summary>
        Public Shared ReadOnly Property enter_parameter_values() As String
            Get
                Return ResourceManager.GetString("enter_parameter_values", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' enter_payment and enter_payments_for_selected are separate keys, singular and plural.
        ''' </summary>
        Public Shared ReadOnly Property enter_payment() As String
            Get
                Return ResourceManager.GetString("enter_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property enter_payments_for_selected() As String
            Get
                Return ResourceManager.GetString("enter_payments_for_selected", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' codebar is joined without an underscore in this key, and the lookup requires that
        ''' spelling.
        ''' </summary>
        Public Shared ReadOnly Property enter_product_codebar_code() As String
            Get
                Return ResourceManager.GetString("enter_product_codebar_code", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This instruction key is long and sentence-like. The caller shows the stored text as
        ''' returned, and the button it mentions is not created here.
        ''' </summary>
        Public Shared ReadOnly Property enter_the_amount_you_wish_to_pay_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("enter_the_amount_you_wish_to_pay_and_click_the_button", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' disregard appears again inside this key. It is a separate entry from the plain disregard
        ''' key.
        ''' </summary>
        Public Shared ReadOnly Property enter_the_quantity_to_undo_disregard_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("enter_the_quantity_to_undo_disregard_and_click_the_button", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' enter_tracking_number returns a prompt label only; no number is read.
        ''' </summary>
        Public Shared ReadOnly Property enter_tracking_number() As String
            Get
                Return ResourceManager.GetString("enter_tracking_number", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' entered_by and entered_date are paired labels, each with its own entry.
        ''' </summary>
        Public Shared ReadOnly Property entered_by() As String
            Get
                Return ResourceManager.GetString("entered_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property entered_date() As String
            Get
                Return ResourceManager.GetString("entered_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' returnexchange is joined without an underscore, matching the stored name. The whole long
        ''' phrase must match exactly.
        ''' </summary>
        Public Shared ReadOnly Property entered_item_is_already_connected_do_you_want_to_returnexchange_or_disconnect_the_item() As String
            Get
                Return ResourceManager.GetString("entered_item_is_already_connected_do_you_want_to_returnexchange_or_disconnect_the_item", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key ends with an article and reads like a fragment. The words that finish it are
        ''' not added here and must come from the caller.
        ''' </summary>
        Public Shared ReadOnly Property entered_item_is_not_a() As String
            Get
                Return ResourceManager.GetString("entered_item_is_not_a", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This full sentence is separate from the entered_item_is_not_a fragment above. Neither
        ''' falls back to the other.
        ''' </summary>
        Public Shared ReadOnly Property entered_item_is_not_valid_for_this_connection() As String
            Get
                Return ResourceManager.GetString("entered_item_is_not_valid_for_this_connection", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' existbut is joined in this key. Search for it as written when checking the resource
        ''' files.
        ''' </summary>
        Public Shared ReadOnly Property entered_reference_is_already_existbut() As String
            Get
                Return ResourceManager.GetString("entered_reference_is_already_existbut", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' equipment is a single-word key. It is read with the same fallback and case rules as
        ''' every other entry.
        ''' </summary>
        Public Shared ReadOnly Property equipment() As String
            Get
                Return ResourceManager.GetString("equipment", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' est_delivery_date_from and est_delivery_date_to are paired. Swapping the literals would
        ''' swap the from and to labels.
        ''' </summary>
        Public Shared ReadOnly Property est_delivery_date_from() As String
            Get
                Return ResourceManager.GetString("est_delivery_date_from", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The abbreviated est_ keys are separate from estimated_delivery_date below. Both
        ''' spellings exist as their own entries.
        ''' </summary>
        Public Shared ReadOnly Property est_delivery_date_to() As String
            Get
                Return ResourceManager.GetString("est_delivery_date_to", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' estimated_activation_date is a fixed label, and the value beside it comes from the
        ''' caller.
        ''' </summary>
        Public Shared ReadOnly Property estimated_activation_date() As String
            Get
                Return ResourceManager.GetString("estimated_activation_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property estimated_cost() As String
            Get
                Return ResourceManager.GetString("estimated_cost", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' estimated_delivery_date and est_delivery_date_from differ in more than abbreviation.
        ''' Each is a separate entry.
        ''' </summary>
        Public Shared ReadOnly Property estimated_delivery_date() As String
            Get
                Return ResourceManager.GetString("estimated_delivery_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' gp is lower case in the key, and the lookup matches only that casing by default.
        ''' </summary>
        Public Shared ReadOnly Property estimated_gp() As String
            Get
                Return ResourceManager.GetString("estimated_gp", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' estimated_revenue and estimated_cost are independent keys.
        ''' </summary>
        Public Shared ReadOnly Property estimated_revenue() As String
            Get
                Return ResourceManager.GetString("estimated_revenue", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' estimates is the plural and has no singular key among these properties.
        ''' </summary>
        Public Shared ReadOnly Property estimates() As String
            Get
                Return ResourceManager.GetString("estimates", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' etopup is the stem of two longer keys below. Neither longer key uses this entry as a
        ''' fallback.
        ''' </summary>
        Public Shared ReadOnly Property etopup() As String
            Get
                Return ResourceManager.GetString("etopup", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key reads like a fragment followed by an amount. No amount is added here, so the
        ''' caller places it.
        ''' </summary>
        Public Shared ReadOnly Property etopup_of() As String
            Get
                Return ResourceManager.GetString("etopup_of", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' etopup_voucher is a separate entry from etopup and etopup_of.
        ''' </summary>
        Public Shared ReadOnly Property etopup_voucher() As String
            Get
                Return ResourceManager.GetString("etopup_voucher", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' event_date and event_date__time differ by the double-underscored suffix. They are two
        ''' entries.
        ''' </summary>
        Public Shared ReadOnly Property event_date() As String
            Get
                Return ResourceManager.GetString("event_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property event_date__time() As String
            Get
                ' The double underscore before time is part of the stored name and must appear the
                ' same way in each resource file.
                Return ResourceManager.GetString("event_date__time", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' event_type is a fixed label. No event data is read.
        ''' </summary>
        Public Shared ReadOnly Property event_type() As String
            Get
                Return ResourceManager.GetString("event_type", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' ex_tax and ex_vat are separate keys, even if they translate to similar text in some
        ''' cultures.
        ''' </summary>
        Public Shared ReadOnly Property ex_tax() As String
            Get
                Return ResourceManager.GetString("ex_tax", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' ex_vat is independent of exclude_vat further down. The two are not aliases.
        ''' </summary>
        Public Shared ReadOnly Property ex_vat() As String
            Get
                Return ResourceManager.GetString("ex_vat", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key is kept exactly as the resource entry is named, including the repeated
        ''' underscores. Any change here has to be matched in every resource file, or the lookup
        ''' returns Nothing.
        ''' </summary>
        Public Shared ReadOnly Property excange_rate__eur___gbp() As String
            Get
                ' The words inside this key are plain characters to the lookup. The user sees the
                ' stored text, not the key, so correcting the displayed wording means editing the
                ' entry's value.
                Return ResourceManager.GetString("excange_rate__eur___gbp", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' excess is a single-word key read like all the others. It is not derived from any other
        ''' entry.
        ''' </summary>
        Public Shared ReadOnly Property excess() As String
            Get
                Return ResourceManager.GetString("excess", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exchange is the stem of many keys below. Each longer key is separate.
        ''' </summary>
        Public Shared ReadOnly Property exchange() As String
            Get
                Return ResourceManager.GetString("exchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exchange_item() As String
            Get
                Return ResourceManager.GetString("exchange_item", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exchange_item_detail and exchange_item_details differ only by the trailing s. A
        ''' one-letter slip points at the other entry.
        ''' </summary>
        Public Shared ReadOnly Property exchange_item_detail() As String
            Get
                Return ResourceManager.GetString("exchange_item_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exchange_item_details() As String
            Get
                Return ResourceManager.GetString("exchange_item_details", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exchange_rate and exchange_rates are singular and plural entries, each needing its own
        ''' translation.
        ''' </summary>
        Public Shared ReadOnly Property exchange_rate() As String
            Get
                Return ResourceManager.GetString("exchange_rate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exchange_rates() As String
            Get
                Return ResourceManager.GetString("exchange_rates", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The double underscore in exchanged__amended is part of the key and must be kept in every
        ''' resource file.
        ''' </summary>
        Public Shared ReadOnly Property exchanged__amended() As String
            Get
                Return ResourceManager.GetString("exchanged__amended", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exchanged_from and exchanged_to are paired labels. Swapping them would swap the
        ''' direction shown.
        ''' </summary>
        Public Shared ReadOnly Property exchanged_from() As String
            Get
                Return ResourceManager.GetString("exchanged_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exchanged_to() As String
            Get
                Return ResourceManager.GetString("exchanged_to", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This key is distinct from "exchanged_from". Each resolves to its own entry.
        ''' </summary>
        Public Shared ReadOnly Property exchangefrom() As String
            Get
                ' exchangefrom has no underscore and uses exchange, not exchanged. Either
                ' difference alone makes it a different key from exchanged_from.
                Return ResourceManager.GetString("exchangefrom", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exclude is the stem of several keys below. None of them falls back to this entry.
        ''' </summary>
        Public Shared ReadOnly Property exclude() As String
            Get
                Return ResourceManager.GetString("exclude", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exclude_from_forecast_report returns a label only; no report is filtered by reading it.
        ''' </summary>
        Public Shared ReadOnly Property exclude_from_forecast_report() As String
            Get
                Return ResourceManager.GetString("exclude_from_forecast_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exclude_from_key_indicators() As String
            Get
                Return ResourceManager.GetString("exclude_from_key_indicators", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The three exclude_products_with_ keys share a prefix but are separate entries. Each must
        ''' be present per culture for translated text.
        ''' </summary>
        Public Shared ReadOnly Property exclude_products_with_back_order() As String
            Get
                Return ResourceManager.GetString("exclude_products_with_back_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exclude_products_with_forecast() As String
            Get
                Return ResourceManager.GetString("exclude_products_with_forecast", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property exclude_products_with_on_hand() As String
            Get
                Return ResourceManager.GetString("exclude_products_with_on_hand", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exclude_vat and ex_vat are independent keys.
        ''' </summary>
        Public Shared ReadOnly Property exclude_vat() As String
            Get
                Return ResourceManager.GetString("exclude_vat", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The existing_ keys are grouped only by name. Each is read on its own.
        ''' </summary>
        Public Shared ReadOnly Property existing_customer() As String
            Get
                Return ResourceManager.GetString("existing_customer", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' grns is lower case in this key, and the key reads like a prefix for more text that the
        ''' caller supplies.
        ''' </summary>
        Public Shared ReadOnly Property existing_grns_for() As String
            Get
                Return ResourceManager.GetString("existing_grns_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property existing_mobile() As String
            Get
                Return ResourceManager.GetString("existing_mobile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property existing_network() As String
            Get
                Return ResourceManager.GetString("existing_network", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' existing_phone_number_for_port is a fixed label, and the number comes from elsewhere.
        ''' </summary>
        Public Shared ReadOnly Property existing_phone_number_for_port() As String
            Get
                Return ResourceManager.GetString("existing_phone_number_for_port", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property existing_products_inactive() As String
            Get
                Return ResourceManager.GetString("existing_products_inactive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property existing_tariff_type() As String
            Get
                Return ResourceManager.GetString("existing_tariff_type", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' existingconnectionid is joined without underscores. The lookup needs that exact
        ''' spelling.
        ''' </summary>
        Public Shared ReadOnly Property existingconnectionid() As String
            Get
                Return ResourceManager.GetString("existingconnectionid", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' expected is the stem of several keys below. Each longer key reads its own entry.
        ''' </summary>
        Public Shared ReadOnly Property expected() As String
            Get
                Return ResourceManager.GetString("expected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property expected_amount() As String
            Get
                Return ResourceManager.GetString("expected_amount", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' expected_commission returns label text only. No commission is calculated.
        ''' </summary>
        Public Shared ReadOnly Property expected_commission() As String
            Get
                Return ResourceManager.GetString("expected_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property expected_date() As String
            Get
                Return ResourceManager.GetString("expected_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' expected_paid and expected_amount are independent entries.
        ''' </summary>
        Public Shared ReadOnly Property expected_paid() As String
            Get
                Return ResourceManager.GetString("expected_paid", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' expired, expiry and expiry_date are three separate keys. A word and its related forms
        ''' are translated independently.
        ''' </summary>
        Public Shared ReadOnly Property expired() As String
            Get
                Return ResourceManager.GetString("expired", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property expiry() As String
            Get
                Return ResourceManager.GetString("expiry", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' expiry_date is a fixed label. No date value is produced here.
        ''' </summary>
        Public Shared ReadOnly Property expiry_date() As String
            Get
                Return ResourceManager.GetString("expiry_date", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' export is the stem of the export_ keys below. Each is a separate entry.
        ''' </summary>
        Public Shared ReadOnly Property export() As String
            Get
                Return ResourceManager.GetString("export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property export_backorder_products() As String
            Get
                Return ResourceManager.GetString("export_backorder_products", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' bacs and csv are lower case in this key, and the case-sensitive lookup requires them
        ''' that way.
        ''' </summary>
        Public Shared ReadOnly Property export_bacs_payments_to_csv() As String
            Get
                Return ResourceManager.GetString("export_bacs_payments_to_csv", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' export_csv and export_bacs_payments_to_csv both end in csv but are unrelated entries.
        ''' </summary>
        Public Shared ReadOnly Property export_csv() As String
            Get
                Return ResourceManager.GetString("export_csv", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property export_despatch_details() As String
            Get
                Return ResourceManager.GetString("export_despatch_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property export_orders() As String
            Get
                Return ResourceManager.GetString("export_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property export_serial_numbers() As String
            Get
                Return ResourceManager.GetString("export_serial_numbers", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' export_to_excel returns a label only, and nothing is exported by reading it.
        ''' </summary>
        Public Shared ReadOnly Property export_to_excel() As String
            Get
                Return ResourceManager.GetString("export_to_excel", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' exporting_status is a fixed label. Any status value shown with it comes from the caller.
        ''' </summary>
        Public Shared ReadOnly Property exporting_status() As String
            Get
                Return ResourceManager.GetString("exporting_status", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' extensive_connection_report and extensive_connection_report_simple are separate entries.
        ''' The _simple suffix does not fall back to the shorter key.
        ''' </summary>
        Public Shared ReadOnly Property extensive_connection_report() As String
            Get
                Return ResourceManager.GetString("extensive_connection_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property extensive_connection_report_simple() As String
            Get
                Return ResourceManager.GetString("extensive_connection_report_simple", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' extensive_dealer_connection_report inserts dealer in the middle. It matches neither of
        ''' the two keys above.
        ''' </summary>
        Public Shared ReadOnly Property extensive_dealer_connection_report() As String
            Get
                Return ResourceManager.GetString("extensive_dealer_connection_report", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The external_ keys share a prefix only. Each is looked up on its own.
        ''' </summary>
        Public Shared ReadOnly Property external_call_centre() As String
            Get
                Return ResourceManager.GetString("external_call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property external_description() As String
            Get
                Return ResourceManager.GetString("external_description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property external_order() As String
            Get
                Return ResourceManager.GetString("external_order", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This long sentence is one entry. If it is missing, the property returns Nothing and the
        ''' message shows nothing, not an error.
        ''' </summary>
        Public Shared ReadOnly Property external_order_number_is_used_for_another_order_sale_order_cannot_be_completed() As String
            Get
                Return ResourceManager.GetString("external_order_number_is_used_for_another_order_sale_order_cannot_be_completed", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The double underscore before call_centre is part of the key, unlike the single
        ''' underscores in external_call_centre above.
        ''' </summary>
        Public Shared ReadOnly Property external_sale__call_centre() As String
            Get
                Return ResourceManager.GetString("external_sale__call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property external_services() As String
            Get
                Return ResourceManager.GetString("external_services", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property external_supplier() As String
            Get
                Return ResourceManager.GetString("external_supplier", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This reads the entry named "f", like every other property here.
        ''' </summary>
        Public Shared ReadOnly Property f() As String
            Get
                ' Like e, this one-character key is case-sensitive by default, so an entry named F
                ' would not match.
                Return ResourceManager.GetString("f", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property fax() As String
            Get
                Return ResourceManager.GetString("fax", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Month text here comes from the resource entry, not from CultureInfo.DateTimeFormat. A
        ''' culture without a translated entry shows the neutral text, even though the framework has
        ''' its own month name for that culture.
        ''' </summary>
        Public Shared ReadOnly Property february() As String
            Get
                Return ResourceManager.GetString("february", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' fee is a short key read with the same fallback rules as every other entry in this class.
        ''' </summary>
        Public Shared ReadOnly Property fee() As String
            Get
                Return ResourceManager.GetString("fee", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' fetch_offers returns a label only. No offers are fetched by reading it.
        ''' </summary>
        Public Shared ReadOnly Property fetch_offers() As String
            Get
                Return ResourceManager.GetString("fetch_offers", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' field is a single-word key with no longer variants here. It returns Nothing only if no
        ''' resolved resource set contains it.
        ''' </summary>
        Public Shared ReadOnly Property field() As String
            Get
                Return ResourceManager.GetString("field", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' file is the stem of the four file_ keys below. Each reads its own entry and none falls
        ''' back to this one.
        ''' </summary>
        Public Shared ReadOnly Property file() As String
            Get
                Return ResourceManager.GetString("file", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' file_import and do_not_import are independent keys, even though both mention import.
        ''' </summary>
        Public Shared ReadOnly Property file_import() As String
            Get
                Return ResourceManager.GetString("file_import", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' file_mapping_template is a fixed label, so nothing here loads a template.
        ''' </summary>
        Public Shared ReadOnly Property file_mapping_template() As String
            Get
                Return ResourceManager.GetString("file_mapping_template", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' file_name and file_path are paired labels. Swapping their literals would swap the texts
        ''' shown.
        ''' </summary>
        Public Shared ReadOnly Property file_name() As String
            Get
                Return ResourceManager.GetString("file_name", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Like every other property in this class, this returns whatever GetString resolves for
        ''' resourceCulture on each read, or Nothing when no level of the fallback chain holds the
        ''' key.
        ''' </summary>
        Public Shared ReadOnly Property file_path() As String
            Get
                Return ResourceManager.GetString("file_path", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
