Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Public Class MyResources
        
        '''<summary>
        '''  Looks up a localized string similar to Levelssetuptarget3.
        '''</summary>
        Public Shared ReadOnly Property lnklevelsetuptarget3() As String
            Get
                ' The quoted key, not the property name, is what the resource file must contain,
                ' character for character. If no culture in the fallback chain has the key,
                ' GetString returns Nothing instead of throwing, so a caller gets an empty label
                ' rather than an error. Renaming the property without renaming the resource entry
                ' keeps it working; changing only the key string breaks it.
                Return ResourceManager.GetString("lnklevelsetuptarget3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Load.
        '''</summary>
        Public Shared ReadOnly Property load() As String
            Get
                ' Every property in this class follows the same pattern: it reads one key through
                ' the ResourceManager for resourceCulture and returns whatever string the
                ' resources hold, or Nothing if the key is absent.
                Return ResourceManager.GetString("load", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Load Orders.
        '''</summary>
        Public Shared ReadOnly Property load____orders() As String
            Get
                ' The key has four underscores in a row, and the resource entry must match that
                ' count. A key with one underscore is a different key and returns Nothing.
                Return ResourceManager.GetString("load____orders", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Location.
        '''</summary>
        Public Shared ReadOnly Property location() As String
            Get
                Return ResourceManager.GetString("location", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Location name.
        '''</summary>
        Public Shared ReadOnly Property location_name() As String
            Get
                Return ResourceManager.GetString("location_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Lock.
        '''</summary>
        Public Shared ReadOnly Property lock() As String
            Get
                Return ResourceManager.GetString("lock", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Log on.
        '''</summary>
        Public Shared ReadOnly Property log_in() As String
            Get
                Return ResourceManager.GetString("log_in", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Log off. Temporarily stop using the system.
        '''</summary>
        Public Shared ReadOnly Property log_off_temporarily_stop_using_the_system() As String
            Get
                Return ResourceManager.GetString("log_off_temporarily_stop_using_the_system", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Log in.
        '''</summary>
        Public Shared ReadOnly Property login() As String
            Get
                Return ResourceManager.GetString("login", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Login name.
        '''</summary>
        Public Shared ReadOnly Property login_name() As String
            Get
                Return ResourceManager.GetString("login_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Logo.
        '''</summary>
        Public Shared ReadOnly Property logo() As String
            Get
                Return ResourceManager.GetString("logo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Look at the sales of last.
        '''</summary>
        Public Shared ReadOnly Property look_at_the_sales_of_last() As String
            Get
                ' The neutral text stops at "of last" with no period or count after it. A
                ' translation has to leave its open end last as well, because no placeholder marks
                ' where the rest goes.
                Return ResourceManager.GetString("look_at_the_sales_of_last", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Lookup.
        '''</summary>
        Public Shared ReadOnly Property lookup() As String
            Get
                Return ResourceManager.GetString("lookup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to min.
        '''</summary>
        Public Shared ReadOnly Property m() As String
            Get
                ' The key is "m" and its neutral text is "min". Lookups need that one-letter key
                ' exactly.
                Return ResourceManager.GetString("m", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MAC address.
        '''</summary>
        Public Shared ReadOnly Property mac_address() As String
            Get
                Return ResourceManager.GetString("mac_address", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mail merge.
        '''</summary>
        Public Shared ReadOnly Property mail_merge() As String
            Get
                Return ResourceManager.GetString("mail_merge", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mail merge template.
        '''</summary>
        Public Shared ReadOnly Property mail_merge_template() As String
            Get
                Return ResourceManager.GetString("mail_merge_template", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mail merge template search.
        '''</summary>
        Public Shared ReadOnly Property mail_merge_template_search() As String
            Get
                Return ResourceManager.GetString("mail_merge_template_search", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mailing address.
        '''</summary>
        Public Shared ReadOnly Property mailing_address() As String
            Get
                Return ResourceManager.GetString("mailing_address", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike its neighbours, this entry carries no summary, so its neutral text cannot be seen
        ''' from this file. The lookup still needs a resource entry named exactly "mailmergetypeid".
        ''' Without one, it returns Nothing.
        ''' </summary>
        Public Shared ReadOnly Property mailmergetypeid() As String
            Get
                Return ResourceManager.GetString("mailmergetypeid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main.
        '''</summary>
        Public Shared ReadOnly Property main() As String
            Get
                Return ResourceManager.GetString("main", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main account manager.
        '''</summary>
        Public Shared ReadOnly Property main_account_manager() As String
            Get
                Return ResourceManager.GetString("main_account_manager", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main contact.
        '''</summary>
        Public Shared ReadOnly Property main_contact() As String
            Get
                Return ResourceManager.GetString("main_contact", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main contact name.
        '''</summary>
        Public Shared ReadOnly Property main_contact_name() As String
            Get
                Return ResourceManager.GetString("main_contact_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main contact person.
        '''</summary>
        Public Shared ReadOnly Property main_contact_person() As String
            Get
                Return ResourceManager.GetString("main_contact_person", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main period covered.
        '''</summary>
        Public Shared ReadOnly Property main_period_covered() As String
            Get
                Return ResourceManager.GetString("main_period_covered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Main tariff.
        '''</summary>
        Public Shared ReadOnly Property main_tariff() As String
            Get
                Return ResourceManager.GetString("main_tariff", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Make.
        '''</summary>
        Public Shared ReadOnly Property make() As String
            Get
                Return ResourceManager.GetString("make", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Make call.
        '''</summary>
        Public Shared ReadOnly Property make_call() As String
            Get
                Return ResourceManager.GetString("make_call", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Make payments.
        '''</summary>
        Public Shared ReadOnly Property make_payments() As String
            Get
                Return ResourceManager.GetString("make_payments", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Make user same as customer.
        '''</summary>
        Public Shared ReadOnly Property make_user_same_as_customer() As String
            Get
                Return ResourceManager.GetString("make_user_same_as_customer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manage data exports.
        '''</summary>
        Public Shared ReadOnly Property manage_data_exports() As String
            Get
                Return ResourceManager.GetString("manage_data_exports", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Management.
        '''</summary>
        Public Shared ReadOnly Property management() As String
            Get
                Return ResourceManager.GetString("management", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Management rights.
        '''</summary>
        Public Shared ReadOnly Property management_rights() As String
            Get
                Return ResourceManager.GetString("management_rights", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manager.
        '''</summary>
        Public Shared ReadOnly Property manager() As String
            Get
                Return ResourceManager.GetString("manager", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manual credit check.
        '''</summary>
        Public Shared ReadOnly Property manual_credit_check() As String
            Get
                Return ResourceManager.GetString("manual_credit_check", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manual sale.
        '''</summary>
        Public Shared ReadOnly Property manual_sale() As String
            Get
                Return ResourceManager.GetString("manual_sale", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manually select prospects to allocate.
        '''</summary>
        Public Shared ReadOnly Property manually_select_prospects_to_allocate() As String
            Get
                Return ResourceManager.GetString("manually_select_prospects_to_allocate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Manufacturer.
        '''</summary>
        Public Shared ReadOnly Property manufacturer() As String
            Get
                Return ResourceManager.GetString("manufacturer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map automatically.
        '''</summary>
        Public Shared ReadOnly Property map_automatically() As String
            Get
                Return ResourceManager.GetString("map_automatically", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map event type.
        '''</summary>
        Public Shared ReadOnly Property map_event_type() As String
            Get
                Return ResourceManager.GetString("map_event_type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map fields.
        '''</summary>
        Public Shared ReadOnly Property map_fields() As String
            Get
                Return ResourceManager.GetString("map_fields", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map items to connections.
        '''</summary>
        Public Shared ReadOnly Property map_items_to_connections() As String
            Get
                Return ResourceManager.GetString("map_items_to_connections", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map supplier product codes.
        '''</summary>
        Public Shared ReadOnly Property map_supplier_product_codes() As String
            Get
                Return ResourceManager.GetString("map_supplier_product_codes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map to.
        '''</summary>
        Public Shared ReadOnly Property map_to() As String
            Get
                ' The text is a fragment ending in "to", so its translation has to read naturally
                ' with something following it.
                Return ResourceManager.GetString("map_to", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Map with field.
        '''</summary>
        Public Shared ReadOnly Property map_with_field() As String
            Get
                Return ResourceManager.GetString("map_with_field", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MappedDealerId.
        '''</summary>
        Public Shared ReadOnly Property mapeddealerid() As String
            Get
                ' The key has one "p" and the neutral text has two. Lookups go by the key as
                ' spelled, so the resource entry must keep the one-"p" form even though the text
                ' differs.
                Return ResourceManager.GetString("mapeddealerid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mar.
        '''</summary>
        Public Shared ReadOnly Property march() As String
            Get
                ' The text is the short form "Mar", not the full month name the property suggests.
                ' Translations should use the short form as well.
                Return ResourceManager.GetString("march", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Margin.
        '''</summary>
        Public Shared ReadOnly Property margin() As String
            Get
                Return ResourceManager.GetString("margin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Current (Central) Margin.
        '''</summary>
        Public Shared ReadOnly Property margin_current() As String
            Get
                ' The parenthesised word is part of the stored label, so it is translated along
                ' with the rest of the text.
                Return ResourceManager.GetString("margin_current", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marital status.
        '''</summary>
        Public Shared ReadOnly Property marital_status() As String
            Get
                Return ResourceManager.GetString("marital_status", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mark as not sent.
        '''</summary>
        Public Shared ReadOnly Property mark_as_not_sent() As String
            Get
                Return ResourceManager.GetString("mark_as_not_sent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mark as reviewed.
        '''</summary>
        Public Shared ReadOnly Property mark_as_reviewed() As String
            Get
                Return ResourceManager.GetString("mark_as_reviewed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mark delivered.
        '''</summary>
        Public Shared ReadOnly Property mark_delivered() As String
            Get
                Return ResourceManager.GetString("mark_delivered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing.
        '''</summary>
        Public Shared ReadOnly Property marketing() As String
            Get
                Return ResourceManager.GetString("marketing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing allowed.
        '''</summary>
        Public Shared ReadOnly Property marketing_allowed() As String
            Get
                Return ResourceManager.GetString("marketing_allowed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing by email.
        '''</summary>
        Public Shared ReadOnly Property marketing_by_email() As String
            Get
                Return ResourceManager.GetString("marketing_by_email", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing by fax.
        '''</summary>
        Public Shared ReadOnly Property marketing_by_fax() As String
            Get
                Return ResourceManager.GetString("marketing_by_fax", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing by phone.
        '''</summary>
        Public Shared ReadOnly Property marketing_by_phone() As String
            Get
                Return ResourceManager.GetString("marketing_by_phone", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing by post.
        '''</summary>
        Public Shared ReadOnly Property marketing_by_post() As String
            Get
                Return ResourceManager.GetString("marketing_by_post", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing by text.
        '''</summary>
        Public Shared ReadOnly Property marketing_by_text() As String
            Get
                Return ResourceManager.GetString("marketing_by_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing campaign.
        '''</summary>
        Public Shared ReadOnly Property marketing_campaign() As String
            Get
                Return ResourceManager.GetString("marketing_campaign", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing data review.
        '''</summary>
        Public Shared ReadOnly Property marketing_data_review() As String
            Get
                Return ResourceManager.GetString("marketing_data_review", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing information.
        '''</summary>
        Public Shared ReadOnly Property marketing_information() As String
            Get
                Return ResourceManager.GetString("marketing_information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing message.
        '''</summary>
        Public Shared ReadOnly Property marketing_message() As String
            Get
                Return ResourceManager.GetString("marketing_message", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Marketing options.
        '''</summary>
        Public Shared ReadOnly Property marketing_options() As String
            Get
                Return ResourceManager.GetString("marketing_options", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Master.
        '''</summary>
        Public Shared ReadOnly Property master() As String
            Get
                Return ResourceManager.GetString("master", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Match.
        '''</summary>
        Public Shared ReadOnly Property match() As String
            Get
                Return ResourceManager.GetString("match", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Match case.
        '''</summary>
        Public Shared ReadOnly Property match_case() As String
            Get
                Return ResourceManager.GetString("match_case", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Match whole word.
        '''</summary>
        Public Shared ReadOnly Property match_whole_word() As String
            Get
                Return ResourceManager.GetString("match_whole_word", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Match with connection.
        '''</summary>
        Public Shared ReadOnly Property match_with_connection() As String
            Get
                Return ResourceManager.GetString("match_with_connection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Matching amount.
        '''</summary>
        Public Shared ReadOnly Property matching_amount() As String
            Get
                Return ResourceManager.GetString("matching_amount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Matching records found.
        '''</summary>
        Public Shared ReadOnly Property matching_records_found() As String
            Get
                Return ResourceManager.GetString("matching_records_found", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Max handset.
        '''</summary>
        Public Shared ReadOnly Property max_handset() As String
            Get
                Return ResourceManager.GetString("max_handset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Maximum quantity.
        '''</summary>
        Public Shared ReadOnly Property maximum_quantity() As String
            Get
                Return ResourceManager.GetString("maximum_quantity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Maxium level (minimum level + three months).
        '''</summary>
        Public Shared ReadOnly Property maxium_level() As String
            Get
                ' The key is spelled "maxium_level" and lookups must use it exactly as spelled.
                ' The text describes the maximum level as the minimum level plus three months.
                ' This property only returns that label and computes no level, so changing the
                ' wording does not change any stock calculation.
                Return ResourceManager.GetString("maxium_level", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to May.
        '''</summary>
        Public Shared ReadOnly Property may() As String
            Get
                ' The text "May" is the same in full and short form in English, but other
                ' languages may differ. The short form matches the neighbouring month entries.
                Return ResourceManager.GetString("may", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Media type.
        '''</summary>
        Public Shared ReadOnly Property media_type() As String
            Get
                Return ResourceManager.GetString("media_type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Merge invoices.
        '''</summary>
        Public Shared ReadOnly Property merge_invoices() As String
            Get
                Return ResourceManager.GetString("merge_invoices", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Message.
        '''</summary>
        Public Shared ReadOnly Property message() As String
            Get
                Return ResourceManager.GetString("message", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Compose message.
        '''</summary>
        Public Shared ReadOnly Property message_compose() As String
            Get
                ' This key and "message_composer" below have the same neutral text. They are
                ' separate entries, so editing one leaves the other unchanged. Translations must
                ' be supplied for both.
                Return ResourceManager.GetString("message_compose", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Compose message.
        '''</summary>
        Public Shared ReadOnly Property message_composer() As String
            Get
                ' This entry duplicates the text of "message_compose" above under its own key. It
                ' has to be kept and translated separately.
                Return ResourceManager.GetString("message_composer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Reader message.
        '''</summary>
        Public Shared ReadOnly Property message_reader() As String
            Get
                Return ResourceManager.GetString("message_reader", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Message recipient.
        '''</summary>
        Public Shared ReadOnly Property message_recipient() As String
            Get
                Return ResourceManager.GetString("message_recipient", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Search message.
        '''</summary>
        Public Shared ReadOnly Property message_search() As String
            Get
                Return ResourceManager.GetString("message_search", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Messages.
        '''</summary>
        Public Shared ReadOnly Property messages() As String
            Get
                Return ResourceManager.GetString("messages", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ...More.
        '''</summary>
        Public Shared ReadOnly Property messagesmore() As String
            Get
                ' The dots come before "More" here but after it in the "more" entry. The two keys
                ' are independent and can be translated differently.
                Return ResourceManager.GetString("messagesmore", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Middle name.
        '''</summary>
        Public Shared ReadOnly Property middle_name() As String
            Get
                Return ResourceManager.GetString("middle_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Migrate.
        '''</summary>
        Public Shared ReadOnly Property migrate() As String
            Get
                Return ResourceManager.GetString("migrate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Migration.
        '''</summary>
        Public Shared ReadOnly Property migration() As String
            Get
                Return ResourceManager.GetString("migration", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Min connections.
        '''</summary>
        Public Shared ReadOnly Property min_connection() As String
            Get
                Return ResourceManager.GetString("min_connection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum connection volume.
        '''</summary>
        Public Shared ReadOnly Property minimum_connection_volume() As String
            Get
                Return ResourceManager.GetString("minimum_connection_volume", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum dealer.
        '''</summary>
        Public Shared ReadOnly Property minimum_dealer() As String
            Get
                Return ResourceManager.GetString("minimum_dealer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum expected.
        '''</summary>
        Public Shared ReadOnly Property minimum_expected() As String
            Get
                Return ResourceManager.GetString("minimum_expected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum GP.
        '''</summary>
        Public Shared ReadOnly Property minimum_gp() As String
            Get
                Return ResourceManager.GetString("minimum_gp", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum GP  % is not achieved.
        '''</summary>
        Public Shared ReadOnly Property minimum_gp___is_not_achieved() As String
            Get
                ' Three underscores sit where the summary text has "GP  %". The key must keep all
                ' three to match the resource entry.
                Return ResourceManager.GetString("minimum_gp___is_not_achieved", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum level (average Monthly Usage).
        '''</summary>
        Public Shared ReadOnly Property minimum_level() As String
            Get
                ' The text ties the minimum level to average monthly usage. Like the maximum-level
                ' label above, this is wording only; nothing in this property derives or checks
                ' the value.
                Return ResourceManager.GetString("minimum_level", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum quantity.
        '''</summary>
        Public Shared ReadOnly Property minimum_quantity() As String
            Get
                Return ResourceManager.GetString("minimum_quantity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum reorder quantity.
        '''</summary>
        Public Shared ReadOnly Property minimum_reorder_quantity() As String
            Get
                Return ResourceManager.GetString("minimum_reorder_quantity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minutes.
        '''</summary>
        Public Shared ReadOnly Property minutes() As String
            Get
                Return ResourceManager.GetString("minutes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mobile.
        '''</summary>
        Public Shared ReadOnly Property mobile() As String
            Get
                Return ResourceManager.GetString("mobile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mobile no.
        '''</summary>
        Public Shared ReadOnly Property mobile_no() As String
            Get
                Return ResourceManager.GetString("mobile_no", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mobile number.
        '''</summary>
        Public Shared ReadOnly Property mobile_number() As String
            Get
                Return ResourceManager.GetString("mobile_number", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mobile phone.
        '''</summary>
        Public Shared ReadOnly Property mobile_phone() As String
            Get
                Return ResourceManager.GetString("mobile_phone", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mobile phone count.
        '''</summary>
        Public Shared ReadOnly Property mobile_phone_count() As String
            Get
                Return ResourceManager.GetString("mobile_phone_count", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Model.
        '''</summary>
        Public Shared ReadOnly Property model() As String
            Get
                Return ResourceManager.GetString("model", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Modify report criteria.
        '''</summary>
        Public Shared ReadOnly Property modify_report_criteria() As String
            Get
                Return ResourceManager.GetString("modify_report_criteria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Mon.
        '''</summary>
        Public Shared ReadOnly Property monday() As String
            Get
                ' The text is the short form "Mon", not the full day name. Translations should use
                ' the matching abbreviation.
                Return ResourceManager.GetString("monday", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Month.
        '''</summary>
        Public Shared ReadOnly Property month() As String
            Get
                Return ResourceManager.GetString("month", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Monthly.
        '''</summary>
        Public Shared ReadOnly Property monthly() As String
            Get
                Return ResourceManager.GetString("monthly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Monthly charge.
        '''</summary>
        Public Shared ReadOnly Property monthly_charge() As String
            Get
                Return ResourceManager.GetString("monthly_charge", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Monthly charge details.
        '''</summary>
        Public Shared ReadOnly Property monthly_charge_details() As String
            Get
                Return ResourceManager.GetString("monthly_charge_details", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Monthly expenditure.
        '''</summary>
        Public Shared ReadOnly Property monthly_expenditure() As String
            Get
                Return ResourceManager.GetString("monthly_expenditure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Months.
        '''</summary>
        Public Shared ReadOnly Property months() As String
            Get
                Return ResourceManager.GetString("months", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to month{0}.
        '''</summary>
        Public Shared ReadOnly Property months1() As String
            Get
                ' This text holds a {0} placeholder, so it has to pass through String.Format with
                ' one argument. For example, String.Format(text, 3) gives "month3". Shown without
                ' formatting, the raw "{0}" appears on screen. Translations must keep exactly one
                ' {0}. A {1} with a single argument makes String.Format throw a FormatException.
                Return ResourceManager.GetString("months1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to More....
        '''</summary>
        Public Shared ReadOnly Property more() As String
            Get
                ' The summary shows four dots because the text "More..." is followed by the
                ' summary's closing period. The stored text has three.
                Return ResourceManager.GetString("more", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to More details.
        '''</summary>
        Public Shared ReadOnly Property more_details() As String
            Get
                Return ResourceManager.GetString("more_details", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to More info.
        '''</summary>
        Public Shared ReadOnly Property more_info() As String
            Get
                Return ResourceManager.GetString("more_info", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Move selected items to.
        '''</summary>
        Public Shared ReadOnly Property move_selected_items_to() As String
            Get
                ' The text ends at "to" without a location. A translation must keep the open end
                ' last, as no placeholder marks it.
                Return ResourceManager.GetString("move_selected_items_to", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Move stock item to.
        '''</summary>
        Public Shared ReadOnly Property move_stock_item_to() As String
            Get
                ' The text ends at "to" without a destination. Word order in a translation must
                ' leave it open at the end.
                Return ResourceManager.GetString("move_stock_item_to", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Move to stock select location.
        '''</summary>
        Public Shared ReadOnly Property move_to_stock_select_location() As String
            Get
                Return ResourceManager.GetString("move_to_stock_select_location", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MPS.
        '''</summary>
        Public Shared ReadOnly Property mps() As String
            Get
                Return ResourceManager.GetString("mps", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to A default return location is not set for the selected allocation site.
        '''</summary>
        Public Shared ReadOnly Property MSG_a_default_return_location_is_not_set() As String
            Get
                ' Unlike the return-location message a few entries below, this text has no
                ' placeholder and needs no formatting. Passing it through String.Format is
                ' harmless as long as no translation adds braces. A literal brace in a translation
                ' must be doubled, or String.Format throws.
                Return ResourceManager.GetString("MSG_a_default_return_location_is_not_set", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to A new credit check will be initiated with the revised information..
        '''</summary>
        Public Shared ReadOnly Property MSG_a_new_credit_check_will_be_initiated_with_the_revised_information() As String
            Get
                ' The neutral text ends with a double period in the summary because the text
                ' itself ends in a period. The stored text has one period.
                Return ResourceManager.GetString("MSG_a_new_credit_check_will_be_initiated_with_the_revised_information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to A new shift is already opened for the site at one of the other workstations. Please close it in order to create a new shift.
        '''</summary>
        Public Shared ReadOnly Property MSG_a_new_shift_is_already_opened_for_the_site_at_one_of_the_other_workstations() As String
            Get
                ' The text is two sentences long; the second tells the user what to do. A
                ' translation should keep both sentences.
                Return ResourceManager.GetString("MSG_a_new_shift_is_already_opened_for_the_site_at_one_of_the_other_workstations", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot;{0}&quot; is not set as return location for the selected allocation site.
        '''</summary>
        Public Shared ReadOnly Property MSG_a_selected_location_is_not_set_as_a_return_location() As String
            Get
                ' The text opens with a quoted {0} and needs String.Format with one argument. For
                ' example, String.Format(text, "Bay 2") gives a message that starts with "Bay 2"
                ' in double quotes, followed by "is not set as return location for the selected
                ' allocation site.". The &quot; in the summary is XML escaping; the stored text
                ' holds plain double quotes.
                Return ResourceManager.GetString("MSG_a_selected_location_is_not_set_as_a_return_location", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Accelerator.
        '''</summary>
        Public Shared ReadOnly Property MSG_accelerator() As String
            Get
                Return ResourceManager.GetString("MSG_accelerator", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account statements emailed  successfully..
        '''</summary>
        Public Shared ReadOnly Property MSG_account_statements_emailed__successfully() As String
            Get
                ' The key has a double underscore before "successfully", matching the double space
                ' in the neutral text. Both the key and the entry name must keep it.
                Return ResourceManager.GetString("MSG_account_statements_emailed__successfully", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account statements printed successfully.
        '''</summary>
        Public Shared ReadOnly Property MSG_account_statements_printed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_account_statements_printed_successfully", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account statements sent successfully.
        '''</summary>
        Public Shared ReadOnly Property MSG_account_statements_sent_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_account_statements_sent_successfully", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add a product category to continue..
        '''</summary>
        Public Shared ReadOnly Property MSG_add_a_product_category_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_add_a_product_category_to_continue", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address to send the message is not provided..
        '''</summary>
        Public Shared ReadOnly Property MSG_address_to_send_is_not_provided() As String
            Get
                Return ResourceManager.GetString("MSG_address_to_send_is_not_provided", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Adjustment date cannot be earlier than the last statement date..
        '''</summary>
        Public Shared ReadOnly Property MSG_adjustment_date_cannot_be_earlier_than_the_last_statement_date() As String
            Get
                ' This returns only the message. No date is compared in this property.
                Return ResourceManager.GetString("MSG_adjustment_date_cannot_be_earlier_than_the_last_statement_date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All in stock quantities of the selected batch require to be despatched first.
        '''</summary>
        Public Shared ReadOnly Property MSG_all_instock_quantities_of_the_selected_batch_require_to_be_despatch() As String
            Get
                ' The key ends at "despatch" while the text goes on to "despatched first". Only
                ' the key has to match the resource entry; the text can change freely.
                Return ResourceManager.GetString("MSG_all_instock_quantities_of_the_selected_batch_require_to_be_despatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All items will be receive to.
        '''</summary>
        Public Shared ReadOnly Property MSG_all_items_will_be_receive_to() As String
            Get
                ' The text ends at "to" with nothing after it. Any translation must keep the
                ' missing part at the end, because no placeholder marks where it goes.
                Return ResourceManager.GetString("MSG_all_items_will_be_receive_to", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All networks are added..
        '''</summary>
        Public Shared ReadOnly Property MSG_all_networks_are_added() As String
            Get
                Return ResourceManager.GetString("MSG_all_networks_are_added", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All prospects are already been processed..
        '''</summary>
        Public Shared ReadOnly Property MSG_all_prospects_are_already_been_processed() As String
            Get
                ' The stored text is returned exactly as written, wording included, so any change
                ' to it belongs in the resource file, not here.
                Return ResourceManager.GetString("MSG_all_prospects_are_already_been_processed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allocation date is earlier than the last account statement date for following dealers and can not be proceed.
        '''</summary>
        Public Shared ReadOnly Property MSG_allocation_date_is_earlier_than_the_last_account_statement_date_of_following_dealers_and_cannot_() As String
            Get
                ' The key is cut off after "cannot_" and ends in an underscore. The resource entry
                ' uses the same shortened name, so lengthening the key here without renaming the
                ' entry makes the lookup return Nothing.
                Return ResourceManager.GetString("MSG_allocation_date_is_earlier_than_the_last_account_statement_date_of_following_dealers_and_cannot_", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Amount exceeds £1 million..very large amount for a single payment.
        '''</summary>
        Public Shared ReadOnly Property MSG_amount_exceeds__millionvery_large_amount_for_a_single_payment() As String
            Get
                ' The text contains the pound sign, which lies outside ASCII. The resource file
                ' has to stay in an encoding that keeps it, such as the UTF-8 that XML resource
                ' files normally use. The one million figure exists only in this text. Editing it
                ' here changes what the message says, not any amount this property checks, because
                ' the property only returns text.
                Return ResourceManager.GetString("MSG_amount_exceeds__millionvery_large_amount_for_a_single_payment", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure, want to delete the logo?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_want_to_delete_the_logo() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_want_to_delete_the_logo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure, want to delete this record?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_want_to_delete_this_record() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_want_to_delete_this_record", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to allocate?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_allocate() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_allocate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to cancel goods receipt note?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_cancel_grn() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_cancel_grn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to change the stock take status to review completed?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_change_the_stock_take_status_to_review_completed() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_change_the_stock_take_status_to_review_completed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to close?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_close() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_close", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to complete?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_complete() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_complete", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to continue import with.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_continue_import_with() As String
            Get
                ' The text ends at "with" and has no question mark. A translation must put the
                ' open part last, since there is no placeholder to move it.
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_continue_import_with", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to delete.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_delete() As String
            Get
                ' This differs from the "this record" entries below: it ends at "delete" with no
                ' object and no question mark. Whatever completes it has to follow the text
                ' directly.
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_delete", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to delete the selected messages?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_delete_the_selected_messages() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_delete_the_selected_messages", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to delete this record?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_delete_this_record() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_delete_this_record", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to discard the changes?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_discard_the_changes() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_discard_the_changes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to edit details?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_edit_details() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_edit_details", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to exit without saving?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_exit_without_saving() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_exit_without_saving", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to finish the campaign?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_finish_the_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_finish_the_campaign", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to generate discrepancies for selected items?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_generate_discrepancies_for_selected_items() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_generate_discrepancies_for_selected_items", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to ignore the changes?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_ignore_the_changes() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_ignore_the_changes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to refresh the campaign?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_refresh_the_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_refresh_the_campaign", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to remove selected prospects?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_remove_selected_prospects() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_remove_selected_prospects", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to remove this item?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_remove_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_remove_this_item", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to reverse commission statement?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_reverse_commission_statement() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_reverse_commission_statement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to run the job now?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_run_the_job_now() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_run_the_job_now", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to save?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_save", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to undo allocate?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_undo_allocate() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_undo_allocate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to undo complete?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_undo_complete() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_undo_complete", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to update existing customer information?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_update_existing_customer_information() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_update_existing_customer_information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to update the status of the selected prospects?.
        '''</summary>
        Public Shared ReadOnly Property MSG_are_you_sure_you_want_to_update_the_status_of_the_selected_prospects() As String
            Get
                Return ResourceManager.GetString("MSG_are_you_sure_you_want_to_update_the_status_of_the_selected_prospects", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to at {0}. It is in line with the date and time the callback was made..
        '''</summary>
        Public Shared ReadOnly Property MSG_at_d_bigining() As String
            Get
                ' The text starts in lower case with "at" and a {0} placeholder, so it reads as
                ' the tail of a longer sentence. It needs String.Format with one argument. For
                ' example, String.Format(text, "10:30") gives "at 10:30. It is in line with the
                ' date and time the callback was made.". A translation must keep the single {0}
                ' and still make sense as a continuation.
                Return ResourceManager.GetString("MSG_at_d_bigining", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to At least one network should be selected..
        '''</summary>
        Public Shared ReadOnly Property MSG_at_least_one_network_should_be_selected() As String
            Get
                Return ResourceManager.GetString("MSG_at_least_one_network_should_be_selected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to At least one transaction requires to be select with allocated value.
        '''</summary>
        Public Shared ReadOnly Property MSG_at_least_one_transaction_requires_to_be_select_with_allocated_value() As String
            Get
                Return ResourceManager.GetString("MSG_at_least_one_transaction_requires_to_be_select_with_allocated_value", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Atleast one channel needed.
        '''</summary>
        Public Shared ReadOnly Property MSG_atleast_one_channel_needed() As String
            Get
                ' This is a separate key from the "should be selected" message below even though
                ' the meaning is close. Each needs its own translation.
                Return ResourceManager.GetString("MSG_atleast_one_channel_needed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Atleast one channel should be selected..
        '''</summary>
        Public Shared ReadOnly Property MSG_atleast_one_channel_should_be_selected() As String
            Get
                ' This has its own key, apart from the "needed" message above. Changing one text
                ' does not change the other.
                Return ResourceManager.GetString("MSG_atleast_one_channel_should_be_selected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Audio file successfully save.
        '''</summary>
        Public Shared ReadOnly Property MSG_audio_file_successfully_save() As String
            Get
                ' The stored text is returned exactly as written. Any wording change belongs in
                ' the resource file and needs no change in this property.
                Return ResourceManager.GetString("MSG_audio_file_successfully_save", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Authentication failed.
        '''</summary>
        Public Shared ReadOnly Property MSG_authentication_failed() As String
            Get
                Return ResourceManager.GetString("MSG_authentication_failed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Authorise process was not completed successfully.
        '''</summary>
        Public Shared ReadOnly Property MSG_authorise_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_authorise_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Auto return not run.
        '''</summary>
        Public Shared ReadOnly Property MSG_auto_return_not_run() As String
            Get
                Return ResourceManager.GetString("MSG_auto_return_not_run", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Batch details exported successfully.
        '''</summary>
        Public Shared ReadOnly Property MSG_batch_details_exported_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_batch_details_exported_successfully", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bin name cannot contain single quotes. (&apos;)..
        '''</summary>
        Public Shared ReadOnly Property MSG_bin_name_cannot_contain_single_quotes() As String
            Get
                ' The &apos; in the summary is XML escaping of a single quote. The stored text
                ' holds a plain apostrophe, so nothing here needs unescaping before display.
                Return ResourceManager.GetString("MSG_bin_name_cannot_contain_single_quotes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bin/Bulk names cannot be empty..
        '''</summary>
        Public Shared ReadOnly Property MSG_binbulk_names_cannot_be_empty() As String
            Get
                Return ResourceManager.GetString("MSG_binbulk_names_cannot_be_empty", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bulk name cannot contain single quotes. (&apos;)..
        '''</summary>
        Public Shared ReadOnly Property MSG_bulk_name_cannot_contain_single_quotes() As String
            Get
                ' As with the bin-name message, &apos; in the summary stands for a plain single
                ' quote in the stored text.
                Return ResourceManager.GetString("MSG_bulk_name_cannot_contain_single_quotes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Call Result &quot;{0}&quot; cannot be set to this status without generating a sale to the prospect. Do you want to set the status anyway?.
        '''</summary>
        Public Shared ReadOnly Property MSG_call_result_cannot_set_to_this_status_without_generating_a_sale_to_the_prospect() As String
            Get
                ' This text takes one argument for the quoted {0}. It ends in a question, so
                ' translations have to keep it a yes/no question rather than a plain statement. As
                ' with every placeholder text here, a translation that drops {0} still formats
                ' without error but loses the name.
                Return ResourceManager.GetString("MSG_call_result_cannot_set_to_this_status_without_generating_a_sale_to_the_prospect", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Callback date or time is invalid..
        '''</summary>
        Public Shared ReadOnly Property MSG_callback_date_or_time_is_invalid() As String
            Get
                Return ResourceManager.GetString("MSG_callback_date_or_time_is_invalid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not change the status of selected employee to inactive as he/she is an account manager..
        '''</summary>
        Public Shared ReadOnly Property MSG_can_not_change_the_status_of_selected_employee_to_inactive_as_heshe_is_an_account_manager() As String
            Get
                Return ResourceManager.GetString("MSG_can_not_change_the_status_of_selected_employee_to_inactive_as_heshe_is_an_account_manager", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not access to the current users temp directory to create audio file..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_access_to_the_current_users_temp_directory_to_create_audio_file() As String
            Get
                ' The stored text is returned exactly as written. Edits belong in the resource
                ' file, per culture.
                Return ResourceManager.GetString("MSG_cannot_access_to_the_current_users_temp_directory_to_create_audio_file", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot change status of the selected items to &apos;Reserved&apos; or &apos;Sold&apos; at the return pool location..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_change_status_of_the_selected_items_to_reserved_or() As String
            Get
                ' The &apos; pairs around Reserved and Sold are escaped single quotes. The
                ' displayed text shows 'Reserved' and 'Sold' in plain quotes.
                Return ResourceManager.GetString("MSG_cannot_change_status_of_the_selected_items_to_reserved_or", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot change status of the selected items to &apos;Return pool&apos;. Please select a stock location to track the item at..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_change_status_of_the_selected_items_to_return_pool() As String
            Get
                ' The escaped quotes around Return pool appear as plain single quotes at run time.
                ' The text is two sentences and should stay two in translation.
                Return ResourceManager.GetString("MSG_cannot_change_status_of_the_selected_items_to_return_pool", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot change status to &apos;Sold&apos;. Serial has been unsold..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_change_status_to_sold() As String
            Get
                ' The quotes around Sold are plain single quotes at run time. The second sentence
                ' gives the reason and should be kept in translation.
                Return ResourceManager.GetString("MSG_cannot_change_status_to_sold", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot claw back more than paid commission..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_claw_back_more_than_paid_commission() As String
            Get
                ' This property returns only the message text. Changing the wording does not
                ' change any limit on claw-back amounts.
                Return ResourceManager.GetString("MSG_cannot_claw_back_more_than_paid_commission", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot create sale since &apos;Lead&apos;..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_create_sale_since_lead() As String
            Get
                ' The text ends after a quoted 'Lead' and a period, with no further clause. It is
                ' stored exactly so and needs no formatting.
                Return ResourceManager.GetString("MSG_cannot_create_sale_since_lead", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete call result that are already been used and history items created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_call_result_that_are_already_been_used() As String
            Get
                ' The wording is stored as written. This property only returns the message;
                ' deciding whether a call result may be deleted happens elsewhere.
                Return ResourceManager.GetString("MSG_cannot_delete_call_result_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete campaign category that are already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_campaign_category_that_are_already_been_used() As String
            Get
                ' This text is close to the "the_campaign_category_that_is" entry further down but
                ' uses a different key. Both entries must exist.
                Return ResourceManager.GetString("MSG_cannot_delete_campaign_category_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete campaign codes that are already attached to sale orders..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_campaign_codes_that_are_already_attached_to_sale_orders() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_campaign_codes_that_are_already_attached_to_sale_orders", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete Customer delivery status..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_customer_delivery_status() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_customer_delivery_status", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete lead source that are already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_lead_source_that_are_already_been_used() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_lead_source_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete manufacturer that are already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_manufacturer_that_are_already_been_used() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_manufacturer_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete proof category that are already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_proof_category_that_are_already_been_used() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_proof_category_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete sale source that are already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_sale_source_that_are_already_been_used() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_delete_sale_source_that_are_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot delete the campaign category that is already been used and linked records created..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_delete_the_campaign_category_that_is_already_been_used() As String
            Get
                ' This has its own key, apart from the earlier campaign-category message. Only the
                ' exact key decides which text is returned.
                Return ResourceManager.GetString("MSG_cannot_delete_the_campaign_category_that_is_already_been_used", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot despatch more than the outstanding quantity..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_despatch_more_than_the_outstanding_quantity() As String
            Get
                ' This returns only the wording. Despatch quantities are not compared here.
                Return ResourceManager.GetString("MSG_cannot_despatch_more_than_the_outstanding_quantity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not find product in the despatch lines collection..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_find_product_in_the_despatch() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_find_product_in_the_despatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot find product lines for the given data..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_find_product_lines_for_the_given_data() As String
            Get
                ' This text and the "filter criteria" one below are separate entries. Callers
                ' choose between them by property, not by text.
                Return ResourceManager.GetString("MSG_cannot_find_product_lines_for_the_given_data", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot find product lines for the given filter criteria.
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_find_product_lines_for_the_given_filter_criteria() As String
            Get
                ' Unlike its neighbour, this neutral text has no final period. Translations may
                ' follow either form.
                Return ResourceManager.GetString("MSG_cannot_find_product_lines_for_the_given_filter_criteria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot map product name..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_map_product_name() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_map_product_name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot move return pool items to.
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_move_return_pool_items_to() As String
            Get
                ' The text ends at "to" with no destination and no period. A translation must keep
                ' that open end last.
                Return ResourceManager.GetString("MSG_cannot_move_return_pool_items_to", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not perform Undo Allocate for ‘Sale Orders’..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_perform_undo_allocate_for_sale_orders() As String
            Get
                ' The quotes around Sale Orders are typographic curly quotes stored literally, not
                ' escaped apostrophes. Replacing them with straight quotes changes the displayed
                ' text.
                Return ResourceManager.GetString("MSG_cannot_perform_undo_allocate_for_sale_orders", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not perform Undo Allocate/Pick list for ‘Sale Orders’..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_perform_undo_allocatepick_list_for_sale_orders() As String
            Get
                ' This uses the same curly quotes as the undo-allocate message above. The slash in
                ' "Allocate/Pick list" is part of the text, not a separator the code splits on.
                Return ResourceManager.GetString("MSG_cannot_perform_undo_allocatepick_list_for_sale_orders", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot proceed, there are completed tasks in the selected tasks..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_proceed_there_are_completed_tasks_in_the_selected_tasks() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_proceed_there_are_completed_tasks_in_the_selected_tasks", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Can not receive at this site, a new shift is not created in the site..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_receive_at_this_site() As String
            Get
                ' The text gives the reason after the comma. It is a single stored string with no
                ' placeholder.
                Return ResourceManager.GetString("MSG_cannot_receive_at_this_site", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot receive more than outstanding quantity..
        '''</summary>
        Public Shared ReadOnly Property MSG_cannot_receive_more_than_outstanding_quantity() As String
            Get
                ' This returns only the wording. Received quantities are not compared here.
                Return ResourceManager.GetString("MSG_cannot_receive_more_than_outstanding_quantity", resourceCulture)
            End Get
        End Property
        
    End Class
End Namespace
