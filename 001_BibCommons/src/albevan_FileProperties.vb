''' <summary>
''' Record for one file's details. The three enums number property names by position for each
''' Windows version, and the public fields hold the values. Nothing in this class fills the fields,
''' so each starts as Nothing, except Track_Number at 0 and Date_Picture_Taken at Date.MinValue.
''' </summary>
Public Class albevan_FileProperties


    'ENUM Windows Vista Explorer
    Public Enum PROPERTIES_VISTA_CONSTANT
        ''' <summary>
        ''' No member of this enum has an explicit value, so Name is 0 and each later member is one
        ''' more than the one above it; inserting or removing a member renumbers everything after
        ''' it. Name (0) through Attributes (6) hold the same values in all three enums here, so
        ''' those seven keep their names when converted between any two of them by number.
        ''' </summary>
        Name
        Size
        ''' <summary>
        ''' Type is 2 here and in PROPERTIES_W2K_CONSTANT, but PROPERTIES_W7_CONSTANTS holds
        ''' Item_type at 2, so looking up the name Type gives 2 in two enums and a different value
        ''' in the third.
        ''' </summary>
        Type
        Date_modified
        Date_created
        Date_accessed
        Attributes
        Offline_status
        Offline_availability
        ''' <summary>
        ''' Perceived_type holds 9. PROPERTIES_W7_CONSTANTS has no member at 9, and both enums put
        ''' Owner at 10.
        ''' </summary>
        Perceived_type
        Owner
        ''' <summary>
        ''' Kinds (11) and Artists (13) have the same values as Kind and Contributing_artists in
        ''' PROPERTIES_W7_CONSTANTS, so converting by number pairs them, while matching by name
        ''' finds no partner.
        ''' </summary>
        Kinds
        Date_taken
        Artists
        Album
        Year
        Genre
        Conductors
        Tags
        Rating
        Authors
        Title
        Subject
        Categories
        Comments
        Copyright
        sharp
        Length
        Bit_rate
        Protection
        Camera_model
        Dimensions
        Camera_maker
        Company
        File_description
        Program_name
        Duration
        Is_online
        Is_recurring
        Location
        Optional_attendee_addresses
        Optional_attendees
        Organizer_address
        Organizer_name
        Reminder_time
        Required_attendee_addresses
        Required_attendees
        Resources
        Meeting_status
        Free_busy_status
        Total_size
        Account_name
        ''' <summary>
        ''' Computer is 52 here but 53 in PROPERTIES_W7_CONSTANTS, which adds Task_status before it.
        ''' From this point on, equal names do not mean equal values.
        ''' </summary>
        Computer
        Anniversary
        Assistant_s_name
        Assistant_s_phone
        Birthday
        Business_address
        Business_city
        Business_country_region
        Business_P_O_box
        Business_postal_code
        Business_state_or_province
        Business_street
        Business_fax
        Business_home_page
        Business_phone
        Callback_number
        Car_phone
        Children
        Company_main_phone
        Department
        ''' <summary>
        ''' E_mail_Address differs from the PROPERTIES_W7_CONSTANTS member and the field only in
        ''' letter case, which VB ignores, so they count as one name; its value is 72 here and 73
        ''' there.
        ''' </summary>
        E_mail_Address
        E_mail2
        E_mail3
        E_mail_list
        E_mail_display_name
        File_as
        First_name
        Full_name
        Gender
        Given_name
        Hobbies
        Home_address
        Home_city
        Home_country_region
        Home_P_O_box
        Home_postal_code
        Home_state_or_province
        Home_street
        Home_fax
        Home_phone
        IM_addresses
        Initials
        Job_title
        Label
        Last_name
        Mailing_address
        Middle_name
        Cell_phone
        Nickname
        Office_location
        Other_address
        Other_city
        Other_country_region
        Other_P_O_box
        Other_postal_code
        Other_state_or_province
        Other_street
        Pager
        Personal_title
        City
        Country_region
        P_O_box
        Postal_code
        State_or_province
        Street
        Primary_e_mail
        Primary_phone
        Profession
        ''' <summary>
        ''' Spouse is 120; PROPERTIES_W7_CONSTANTS names its member at 121 Spouse_Partner, which is
        ''' also the field name, so Spouse has no field of its name in this file.
        ''' </summary>
        Spouse
        Suffix
        TTY_TTD_phone
        Telex
        Webpage
        ''' <summary>
        ''' Status is 125 here, 140 in PROPERTIES_W7_CONSTANTS and 7 in PROPERTIES_W2K_CONSTANTS, so
        ''' a value from one enum cannot be cast to another.
        ''' </summary>
        Status
        ''' <summary>
        ''' Content_type is 126 here, the value PROPERTIES_W7_CONSTANTS gives to Content_status,
        ''' which has no member in this enum; there Content_type is 127.
        ''' </summary>
        Content_type
        Date_acquired
        Date_archived
        Date_completed
        Client_ID
        Contributors
        Content_created
        Last_printed
        Date_last_saved
        Division
        Document_ID
        Pages
        Slides
        Total_editing_time
        ''' <summary>
        ''' Word_count holds 140, the number of PROPERTIES_W7_CONSTANTS.Status, so converting that
        ''' Status into this enum through its Integer value yields Word_count rather than Status
        ''' (125).
        ''' </summary>
        Word_count
        Due_date
        End_date
        File_count
        Filename
        File_version
        Flag_color
        Flag_status
        Space_free
        Bit_depth
        Horizontal_resolution
        Width
        Vertical_resolution
        Height
        Importance
        Is_attachment
        Is_deleted
        Encryption_status
        Has_flag
        Is_completed
        Incomplete
        Read_status
        ''' <summary>
        ''' Shared_1 (162) has no member in PROPERTIES_W7_CONSTANTS, so the gap between the enums
        ''' drops from 11 to 10: Read_status is 161 here and 172 there, Date_1 is 164 here and 174
        ''' there. Plain Shared, Date and Event are VB reserved words and would need brackets, as
        ''' [To] does.
        ''' </summary>
        Shared_1
        ''' <summary>
        ''' Creator (163) stands where PROPERTIES_W7_CONSTANTS has Creators (173); the names differ
        ''' by the final s, so they match neither by name nor by value.
        ''' </summary>
        Creator
        Date_1
        Folder_name
        Folder_path
        Folder
        Participants
        ''' <summary>
        ''' Path is 169; PROPERTIES_W7_CONSTANTS follows its Path with By_location and Type, so the
        ''' gap widens to 12 and Contact_names is 170 here but 182 there.
        ''' </summary>
        Path
        Contact_names
        Entry_type
        Language
        Date_visited
        Description
        Link_status
        Link_target
        URL
        Media_created
        Date_released
        Encoded_by
        Producers
        Publisher
        Subtitle
        User_web_URL
        Writers
        Attachments
        Bcc_addresses
        ''' <summary>
        ''' Bcc_names (188) holds the place of Bcc (200) in PROPERTIES_W7_CONSTANTS; likewise
        ''' Cc_names, From_names and To_names there are Cc, From and [To], so these four pairs share
        ''' neither name nor value.
        ''' </summary>
        Bcc_names
        Cc_addresses
        Cc_names
        Conversation_ID
        Date_received
        Date_sent
        From_addresses
        From_names
        Has_attachments
        Sender_address
        Sender_name
        Store
        To_addresses
        To_do_title
        To_names
        Mileage
        ''' <summary>
        ''' Album_artist is 204 here and 216 there. PROPERTIES_W7_CONSTANTS then adds Album_ID,
        ''' Part_of_a_compilation and People, each lifting its later members by one more, so Mood is
        ''' 208 against 222 and Program_mode is 231 against 246.
        ''' </summary>
        Album_artist
        Beats_per_minute
        Composers
        Initial_key
        Mood
        Part_of_set
        Period
        Color
        Parental_rating
        Parental_rating_reason
        Space_used
        EXIF_version
        Event_1
        Exposure_bias
        Exposure_program
        Exposure_time
        F_stop
        Flash_mode
        Focal_length
        p_35_1mm_focal_length
        ISO_speed
        Lens_maker
        Lens_model
        Light_source
        Max_aperture
        Metering_mode
        Orientation
        Program_mode
        Saturation
        Subject_distance
        White_balance
        Priority
        Project
        Channel_number
        Episode_name
        Closed_captioning
        Rerun
        SAP
        Broadcast_date
        Program_description
        Recording_time
        Station_call_sign
        Station_name
        ''' <summary>
        ''' Auto_summary (247) precedes Summary (248) here, while PROPERTIES_W7_CONSTANTS orders
        ''' them Summary (262), Snippets (263), Auto_summary (264), so the enums differ in relative
        ''' order as well as in values.
        ''' </summary>
        Auto_summary
        Summary
        Search_ranking
        ''' <summary>
        ''' Sensitivity is 250 here and 266 in PROPERTIES_W7_CONSTANTS; that gap of 16 is the net of
        ''' every member either enum adds or lacks above this point.
        ''' </summary>
        Sensitivity
        ''' <summary>
        ''' Members from here to Total_bitrate have no counterpart in PROPERTIES_W7_CONSTANTS, which
        ''' ends at Sensitivity.
        ''' </summary>
        Shared_with
        ''' <summary>
        ''' Product_name (252) and Product_version (253) are 38 and 39 in PROPERTIES_W2K_CONSTANT
        ''' and have no member in PROPERTIES_W7_CONSTANTS.
        ''' </summary>
        Product_name
        Product_version
        Source
        Start_date
        Billing_information
        Complete
        Task_owner
        Total_file_size
        Legal_trademarks
        ''' <summary>
        ''' Video_compression is 261 here and 37 as Video_Compression in PROPERTIES_W2K_CONSTANT;
        ''' Directors through Total_bitrate after it exist in neither other enum.
        ''' </summary>
        Video_compression
        Directors
        Data_rate
        Frame_height
        Frame_rate
        Frame_width
        ''' <summary>
        ''' Total_bitrate, at 267, is the highest value in any of the three enums;
        ''' PROPERTIES_W7_CONSTANTS stops at 266 and PROPERTIES_W2K_CONSTANT at 40.
        ''' </summary>
        Total_bitrate
    End Enum

    'ENUM Windows 2000
    Public Enum PROPERTIES_W2K_CONSTANT
        ''' <summary>
        ''' Values here also run from 0 with no explicit assignments. Owner is 8 here but 10 in the
        ''' other two enums, and no member from Owner on shares both its name and its value with
        ''' either of them; for example PROPERTIES_VISTA_CONSTANT.Owner (10) converted by number
        ''' lands on Title here.
        ''' </summary>
        Name
        Size
        Type
        Date_Modified
        Date_Created
        Date_Accessed
        Attributes
        Status
        Owner
        Author
        Title
        Subject
        Category
        Pages
        Comments
        Copyright
        Artist
        Album_Title
        Year
        ''' <summary>
        ''' Track_Number (19) and Date_Picture_Taken (25) are the only members here whose fields in
        ''' this file are value types, Integer and Date.
        ''' </summary>
        Track_Number
        Genre
        Duration
        Bit_Rate
        Protection
        Camera_Model
        Date_Picture_Taken
        Dimensions

        ''' <summary>
        ''' These placeholders keep positions 27 and 28 taken so that Episode_Name stays at 29.
        ''' Removing them shifts every later member down by two.
        ''' </summary>
        Not_used
        Not_used_2

        ''' <summary>
        ''' Episode_Name is 29 here, 238 in PROPERTIES_VISTA_CONSTANT and 253 in
        ''' PROPERTIES_W7_CONSTANTS; its name equals the Episode_name field's because VB ignores
        ''' case.
        ''' </summary>
        Episode_Name
        Program_Description
        Description
        ''' <summary>
        ''' Audio_sample_size (32) and Audio_sample_rate (33) are the only members of this enum with
        ''' no field of the same name in this file.
        ''' </summary>
        Audio_sample_size
        Audio_sample_rate

        Channels
        Company
        Description_videoSampleSize
        Video_Compression
        Product_Name
        Product_Version

        ''' <summary>
        ''' Keywords (40) is last, so any Integer above 40 converts to this enum without error but
        ''' matches no member name.
        ''' </summary>
        Keywords

    End Enum
    'ENUM Windows 7
    Public Enum PROPERTIES_W7_CONSTANTS
        ''' <summary>
        ''' Only Owner is assigned a value; every other member counts up from Name at 0. Converting
        ''' 9 to this enum raises no error but gives a value with no name, and [Enum].IsDefined
        ''' returns False for it.
        ''' </summary>
        Name
        Size
        Item_type
        Date_modified
        Date_created
        Date_accessed
        Attributes
        Offline_status
        Offline_availability
        ''' <summary>
        ''' Offline_availability is 8 and the explicit 10 skips 9, so no member has the value 9 and
        ''' Kind becomes 11. Every member after Owner counts on from 10.
        ''' </summary>
        Owner = 10
        Kind
        Date_taken
        Contributing_artists
        Album
        Year
        Genre
        Conductors
        Tags
        Rating
        Authors
        Title
        Subject
        Categories
        Comments
        Copyright
        sharp
        Length
        Bit_rate
        Protection
        Camera_model
        Dimensions
        Camera_maker
        Company
        File_description
        Program_name
        Duration
        Is_online
        Is_recurring
        Location
        Optional_attendee_addresses
        Optional_attendees
        Organizer_address
        Organizer_name
        Reminder_time
        Required_attendee_addresses
        Required_attendees
        Resources
        Meeting_status
        Free_busy_status
        Total_size
        Account_name
        ''' <summary>
        ''' Task_status (52) has no member in PROPERTIES_VISTA_CONSTANTS. From here every shared
        ''' name sits at least one higher than there, and later insertions widen the gap: Client_ID
        ''' is 141 here and 130 there.
        ''' </summary>
        Task_status
        Computer
        Anniversary
        Assistant_s_name
        Assistant_s_phone
        Birthday
        Business_address
        Business_city
        Business_country_region
        Business_P_O_box
        Business_postal_code
        Business_state_or_province
        Business_street
        Business_fax
        Business_home_page
        Business_phone
        Callback_number
        Car_phone
        Children
        Company_main_phone
        Department
        E_mail_address
        E_mail2
        E_mail3
        E_mail_list
        E_mail_display_name
        File_as
        First_name
        Full_name
        Gender
        Given_name
        Hobbies
        Home_address
        Home_city
        Home_country_region
        Home_P_O_box
        Home_postal_code
        Home_state_or_province
        Home_street
        Home_fax
        Home_phone
        IM_addresses
        Initials
        Job_title
        Label
        Last_name
        Mailing_address
        Middle_name
        Cell_phone
        Nickname
        Office_location
        Other_address
        Other_city
        Other_country_region
        Other_P_O_box
        Other_postal_code
        Other_state_or_province
        Other_street
        Pager
        Personal_title
        City
        Country_region
        P_O_box
        Postal_code
        State_or_province
        Street
        Primary_e_mail
        Primary_phone
        Profession
        Spouse_Partner
        Suffix
        TTY_TTD_phone
        Telex
        Webpage
        Content_status
        Content_type
        Date_acquired
        Date_archived
        Date_completed
        ''' <summary>
        ''' Device_category through Classification are nine members absent from the Vista enum; they
        ''' push Status to 140.
        ''' </summary>
        Device_category
        Connected
        Discovery_method
        Friendly_name
        Local_computer
        Manufacturer
        Model
        Paired
        Classification
        Status
        Client_ID
        Contributors
        Content_created
        Last_printed
        Date_last_saved
        Division
        Document_ID
        Pages
        Slides
        Total_editing_time
        Word_count
        Due_date
        End_date
        File_count
        Filename
        File_version
        Flag_color
        Flag_status
        Space_free
        Bit_depth
        Horizontal_resolution
        Width
        Vertical_resolution
        Height
        Importance
        Is_attachment
        Is_deleted
        Encryption_status
        Has_flag
        Is_completed
        Incomplete
        Read_status
        Creators
        Date_1
        Folder_name
        Folder_path
        Folder
        Participants
        Path
        By_location
        ''' <summary>
        ''' Type is 181 here, after By_location (180); the other two enums hold Type at 2, where
        ''' this enum has Item_type.
        ''' </summary>
        Type
        Contact_names
        Entry_type
        Language
        Date_visited
        Description
        Link_status
        Link_target
        URL
        Media_created
        Date_released
        Encoded_by
        Producers
        Publisher
        Subtitle
        User_web_URL
        Writers
        Attachments
        Bcc_addresses
        Bcc
        Cc_addresses
        Cc
        Conversation_ID
        Date_received
        Date_sent
        From_addresses
        From
        Has_attachments
        Sender_address
        Sender_name
        Store
        To_addresses
        To_do_title
        ''' <summary>
        ''' [To] is bracketed because To is a reserved word in VB; From (207) is not reserved and
        ''' needs no brackets.
        ''' </summary>
        [To]
        Mileage
        Album_artist
        Album_ID
        Beats_per_minute
        Composers
        Initial_key
        Part_of_a_compilation
        Mood
        Part_of_set
        Period
        Color
        Parental_rating
        Parental_rating_reason
        Space_used
        EXIF_version
        Event_1
        Exposure_bias
        Exposure_program
        Exposure_time
        F_stop
        Flash_mode
        Focal_length
        p_35_1mm_focal_length
        ISO_speed
        Lens_maker
        Lens_model
        Light_source
        Max_aperture
        Metering_mode
        Orientation
        People
        Program_mode
        Saturation
        Subject_distance
        White_balance
        Priority
        Project
        Channel_number
        Episode_name
        Closed_captioning
        Rerun
        SAP
        Broadcast_date
        Program_description
        Recording_time
        Station_call_sign
        Station_name
        Summary
        Snippets
        Auto_summary
        Search_ranking
        ''' <summary>
        ''' Sensitivity ends the enum at 266; with 9 skipped, the enum has 266 members, one for each
        ''' field from Name to Sensitivity.
        ''' </summary>
        Sensitivity

    End Enum

    ''' <summary>
    ''' These fields are named after PROPERTIES_W2K_CONSTANTS members that the Windows 7 names below
    ''' do not cover. Track_Number and Date_Picture_Taken are value types, so they default to 0 and
    ''' Date.MinValue rather than Nothing.
    ''' </summary>
    Public Author As String
    ''' <summary>
    ''' Category and Author sit beside Categories and Authors further down; each pair is two
    ''' separate fields, and nothing in this file copies one into the other.
    ''' </summary>
    Public Category As String
    Public Artist As String
    Public Album_Title As String
    ''' <summary>
    ''' Assigning Nothing to this Integer stores 0, so a cleared value and a track number of 0
    ''' cannot be told apart.
    ''' </summary>
    Public Track_Number As Integer
    ''' <summary>
    ''' Assigning Nothing stores Date.MinValue; compare with Date.MinValue, since Is Nothing does
    ''' not compile for a Date.
    ''' </summary>
    Public Date_Picture_Taken As Date
    ''' <summary>
    ''' With no As clause these fields are Object, as are Product_Name and Product_Version.
    ''' Not_used_3 matches no member of any enum here.
    ''' </summary>
    Public Not_used
    Public Not_used_2
    Public Not_used_3

    ''' <summary>
    ''' Declarations without an As clause, like this one, Product_Version and the Not_used fields,
    ''' compile only with Option Strict Off; turning it On makes each an error until it gets a type.
    ''' </summary>
    Public Product_Name
    ''' <summary>
    ''' As Object, this field keeps whatever type is assigned, so a number stored here stays a
    ''' number, where a String field would hold its text.
    ''' </summary>
    Public Product_Version


    'CHAR
    Public Name As String
    ''' <summary>
    ''' Together with Name above, the fields from Name to Sensitivity repeat PROPERTIES_W7_CONSTANTS
    ''' member for member, in the same order and spelling, all as String. Keep the two lists in step
    ''' when either changes. Vista-only names such as Perceived_type, Kinds and Artists have no
    ''' field.
    ''' </summary>
    Public Size As String
    Public Item_type As String
    ''' <summary>
    ''' Like every field from Name to Sensitivity, date fields are String, so comparing them
    ''' compares text: "9" sorts after "10", and no date or number parsing happens in this class.
    ''' </summary>
    Public Date_modified As String
    Public Date_created As String
    Public Date_accessed As String
    Public Attributes As String
    Public Offline_status As String
    Public Offline_availability As String
    ''' <summary>
    ''' Counting fields from Name as 0, Owner is at place 9 while PROPERTIES_W7_CONSTANTS.Owner is
    ''' 10; from here on each field's place is one less than its enum value.
    ''' </summary>
    Public Owner As String
    Public Kind As String
    ''' <summary>
    ''' Date_taken is a String, separate from the Date field Date_Picture_Taken above, and
    ''' Contributing_artists below is separate from Artist; each pair can hold different values.
    ''' </summary>
    Public Date_taken As String
    Public Contributing_artists As String
    Public Album As String
    Public Year As String
    Public Genre As String
    Public Conductors As String
    Public Tags As String
    Public Rating As String
    Public Authors As String
    Public Title As String
    Public Subject As String
    Public Categories As String
    Public Comments As String
    Public Copyright As String
    Public sharp As String
    Public Length As String
    Public Bit_rate As String
    Public Protection As String
    Public Camera_model As String
    Public Dimensions As String
    Public Camera_maker As String
    Public Company As String
    Public File_description As String
    Public Program_name As String
    Public Duration As String
    Public Is_online As String
    Public Is_recurring As String
    Public Location As String
    Public Optional_attendee_addresses As String
    Public Optional_attendees As String
    Public Organizer_address As String
    Public Organizer_name As String
    Public Reminder_time As String
    Public Required_attendee_addresses As String
    Public Required_attendees As String
    Public Resources As String
    Public Meeting_status As String
    Public Free_busy_status As String
    Public Total_size As String
    Public Account_name As String
    Public Task_status As String
    Public Computer As String
    Public Anniversary As String
    Public Assistant_s_name As String
    Public Assistant_s_phone As String
    Public Birthday As String
    Public Business_address As String
    Public Business_city As String
    Public Business_country_region As String
    Public Business_P_O_box As String
    Public Business_postal_code As String
    Public Business_state_or_province As String
    Public Business_street As String
    Public Business_fax As String
    Public Business_home_page As String
    Public Business_phone As String
    Public Callback_number As String
    Public Car_phone As String
    Public Children As String
    Public Company_main_phone As String
    Public Department As String
    Public E_mail_address As String
    Public E_mail2 As String
    Public E_mail3 As String
    Public E_mail_list As String
    Public E_mail_display_name As String
    Public File_as As String
    Public First_name As String
    Public Full_name As String
    Public Gender As String
    Public Given_name As String
    Public Hobbies As String
    Public Home_address As String
    Public Home_city As String
    Public Home_country_region As String
    Public Home_P_O_box As String
    Public Home_postal_code As String
    Public Home_state_or_province As String
    Public Home_street As String
    Public Home_fax As String
    Public Home_phone As String
    Public IM_addresses As String
    Public Initials As String
    Public Job_title As String
    Public Label As String
    Public Last_name As String
    Public Mailing_address As String
    Public Middle_name As String
    Public Cell_phone As String
    Public Nickname As String
    Public Office_location As String
    Public Other_address As String
    Public Other_city As String
    Public Other_country_region As String
    Public Other_P_O_box As String
    Public Other_postal_code As String
    Public Other_state_or_province As String
    Public Other_street As String
    Public Pager As String
    Public Personal_title As String
    Public City As String
    Public Country_region As String
    Public P_O_box As String
    Public Postal_code As String
    Public State_or_province As String
    Public Street As String
    Public Primary_e_mail As String
    Public Primary_phone As String
    Public Profession As String
    Public Spouse_Partner As String
    Public Suffix As String
    Public TTY_TTD_phone As String
    Public Telex As String
    Public Webpage As String
    Public Content_status As String
    Public Content_type As String
    Public Date_acquired As String
    Public Date_archived As String
    Public Date_completed As String
    Public Device_category As String
    Public Connected As String
    Public Discovery_method As String
    Public Friendly_name As String
    Public Local_computer As String
    Public Manufacturer As String
    Public Model As String
    Public Paired As String
    Public Classification As String
    Public Status As String
    Public Client_ID As String
    Public Contributors As String
    Public Content_created As String
    Public Last_printed As String
    Public Date_last_saved As String
    Public Division As String
    Public Document_ID As String
    Public Pages As String
    Public Slides As String
    Public Total_editing_time As String
    Public Word_count As String
    Public Due_date As String
    Public End_date As String
    Public File_count As String
    Public Filename As String
    Public File_version As String
    Public Flag_color As String
    Public Flag_status As String
    Public Space_free As String
    Public Bit_depth As String
    Public Horizontal_resolution As String
    Public Width As String
    Public Vertical_resolution As String
    Public Height As String
    Public Importance As String
    Public Is_attachment As String
    Public Is_deleted As String
    Public Encryption_status As String
    Public Has_flag As String
    Public Is_completed As String
    Public Incomplete As String
    Public Read_status As String
    Public Creators As String
    Public Date_1 As String
    Public Folder_name As String
    Public Folder_path As String
    Public Folder As String
    Public Participants As String
    Public Path As String
    Public By_location As String
    Public Type As String
    Public Contact_names As String
    Public Entry_type As String
    Public Language As String
    Public Date_visited As String
    Public Description As String
    Public Link_status As String
    Public Link_target As String
    Public URL As String
    Public Media_created As String
    Public Date_released As String
    Public Encoded_by As String
    Public Producers As String
    Public Publisher As String
    Public Subtitle As String
    Public User_web_URL As String
    Public Writers As String
    Public Attachments As String
    Public Bcc_addresses As String
    Public Bcc As String
    Public Cc_addresses As String
    Public Cc As String
    Public Conversation_ID As String
    Public Date_received As String
    Public Date_sent As String
    Public From_addresses As String
    Public From As String
    Public Has_attachments As String
    Public Sender_address As String
    Public Sender_name As String
    Public Store As String
    Public To_addresses As String
    Public To_do_title As String
    ''' <summary>
    ''' Inside this class an unqualified use of this field must also be written [To], as in its
    ''' declaration; From, declared above, needs no brackets.
    ''' </summary>
    Public [To] As String
    Public Mileage As String
    Public Album_artist As String
    Public Album_ID As String
    Public Beats_per_minute As String
    Public Composers As String
    Public Initial_key As String
    Public Part_of_a_compilation As String
    Public Mood As String
    Public Part_of_set As String
    Public Period As String
    Public Color As String
    Public Parental_rating As String
    Public Parental_rating_reason As String
    Public Space_used As String
    Public EXIF_version As String
    Public Event_1 As String
    Public Exposure_bias As String
    Public Exposure_program As String
    Public Exposure_time As String
    Public F_stop As String
    Public Flash_mode As String
    Public Focal_length As String
    Public p_35_1mm_focal_length As String
    Public ISO_speed As String
    Public Lens_maker As String
    Public Lens_model As String
    Public Light_source As String
    Public Max_aperture As String
    Public Metering_mode As String
    Public Orientation As String
    Public People As String
    Public Program_mode As String
    Public Saturation As String
    Public Subject_distance As String
    Public White_balance As String
    Public Priority As String
    Public Project As String
    Public Channel_number As String
    Public Episode_name As String
    Public Closed_captioning As String
    Public Rerun As String
    Public SAP As String
    Public Broadcast_date As String
    Public Program_description As String
    Public Recording_time As String
    Public Station_call_sign As String
    Public Station_name As String
    Public Summary As String
    Public Snippets As String
    Public Auto_summary As String
    Public Search_ranking As String
    Public Sensitivity As String

    ''' <summary>
    ''' Channels, Description_videoSampleSize, Video_Compression and Keywords come from
    ''' PROPERTIES_W2K_CONSTANTS. VB names ignore case, so Video_Compression is also the field
    ''' matching Vista's Video_compression, and Product_Name matches Vista's Product_name.
    ''' </summary>
    Public Channels As String

    Public Description_videoSampleSize As String
    Public Video_Compression As String

    Public Keywords As String

    ''' <summary>
    ''' As a Private Const, ClassCode has its text fixed at compile time and can be read only by
    ''' code inside albevan_FileProperties, not through an instance or from other types.
    ''' </summary>
    Private Const ClassCode As String = "FLE PROP"

End Class
