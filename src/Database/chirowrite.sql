-- Schema of the clinic database (T-SQL, SQL Server types). Keys come from GetKey (MAX + 1), not IDENTITY.
-- Tables in alphabetical order, then the rows the program needs in order to run.

CREATE TABLE allowed_profiles (
    allowed_profile_id int NOT NULL PRIMARY KEY,
    default_allowed_profile varchar(1),
    description nvarchar(50),
    status nvarchar(10)
);

CREATE TABLE allowed_profiles_cpt_amt (
    allowed_profile_id int NOT NULL,
    cpt_code_id int NOT NULL,
    allowed_amt money,
    create_dt datetime,
    create_employee_id int,
    plan_fee money,
    row_version int,
    update_dt datetime,
    update_employee_id int,
    PRIMARY KEY (allowed_profile_id, cpt_code_id)
);

CREATE TABLE appointments (
    appointment_id int NOT NULL PRIMARY KEY,
    case_id int,
    create_dt datetime,
    create_employee_id int,
    end_dt datetime,
    office_id int,
    patient_id int,
    properties nvarchar(max),
    provider_id int,
    row_version int,
    service_type_id int,
    start_dt datetime,
    subject nvarchar(200),
    visit_type nvarchar(60),
    visit_type_id int
);

CREATE TABLE audit_logins (
    create_employee_id int,
    employee_id int,
    login_time datetime
);

CREATE TABLE case_type (
    case_type_id int NOT NULL PRIMARY KEY,
    description nvarchar(50),
    picture_path nvarchar(100),
    print_separate_past_due_rpt varchar(1),
    status nvarchar(10)
);

CREATE TABLE case_type_alerts (
    alert_id int NOT NULL PRIMARY KEY,
    case_type_id int NOT NULL,
    description nvarchar(200)
);
CREATE TABLE cases (
    case_id int NOT NULL PRIMARY KEY,
    case_description nvarchar(100),
    case_type_id int,
    coverage_percent decimal(5,2),
    coverage_percent2 decimal(5,2),
    coverage_percent3 decimal(5,2),
    create_dt datetime,
    create_employee_id int,
    deductible money,
    deductible2 money,
    deductible3 money,
    deductible_start_dt datetime,
    fee_profile_id int,
    insur_accept_assignment varchar(1),
    insur_accept_assignment2 varchar(1),
    insur_accept_assignment3 varchar(1),
    insur_copay money,
    insur_copay2 money,
    insur_copay3 money,
    insur_group_name nvarchar(60),
    insur_group_name2 nvarchar(60),
    insur_group_name3 nvarchar(60),
    insur_group_no nvarchar(30),
    insur_group_no2 nvarchar(30),
    insur_group_no3 nvarchar(30),
    insur_policy_no nvarchar(30),
    insur_policy_no2 nvarchar(30),
    insur_policy_no3 nvarchar(30),
    insur_rel_to_patient nvarchar(20),
    insur_rel_to_patient2 nvarchar(20),
    insur_rel_to_patient3 nvarchar(20),
    insur_release_funds varchar(1),
    insur_release_funds2 varchar(1),
    insur_release_funds3 varchar(1),
    insur_signature_dt datetime,
    insur_signature_dt2 datetime,
    insur_signature_dt3 datetime,
    insurance_id int,
    insurance_id2 int,
    insurance_id3 int,
    insured_id int,
    insured_id2 int,
    insured_id3 int,
    insured_type nvarchar(20),
    insured_type2 nvarchar(20),
    insured_type3 nvarchar(20),
    patient_id int,
    pay_type nvarchar(20),
    pay_type2 nvarchar(20),
    pay_type3 nvarchar(20),
    provider_id int,
    row_version int,
    status nvarchar(10)
);

CREATE TABLE categories (
    category_id int NOT NULL PRIMARY KEY,
    cat_type nvarchar(14),
    description nvarchar(40),
    sequence_no int
);

CREATE TABLE categories_mapping (
    category_id int NOT NULL,
    cat_type nvarchar(14) NOT NULL,
    mapped_id int NOT NULL,
    sequence_no int,
    PRIMARY KEY (category_id, cat_type, mapped_id)
);

-- One row per ZComboBoxId: select_sql returns the stored value, then the text shown, in display order.
CREATE TABLE combo_boxes (
    combo_box_id int NOT NULL PRIMARY KEY,
    description nvarchar(100),
    select_sql nvarchar(max) NOT NULL
);

CREATE TABLE cpt_codes (
    cpt_code_id int NOT NULL PRIMARY KEY,
    alternate_code nvarchar(20),
    cpt_code nvarchar(20),
    create_dt datetime,
    create_employee_id int,
    description nvarchar(200),
    file_to_insurance varchar(1),
    group_charge varchar(1),
    manufacturer_id int,
    mod_1 nvarchar(10),
    mod_2 nvarchar(10),
    mod_3 nvarchar(10),
    order_point int,
    purchase_price money,
    quantity int,
    row_version int,
    status nvarchar(10),
    type nvarchar(10)
);

CREATE TABLE cpt_codes_linked (
    cpt_code_id int NOT NULL,
    linked_cpt_code_id int NOT NULL,
    create_dt datetime,
    create_employee_id int,
    row_version int,
    PRIMARY KEY (cpt_code_id, linked_cpt_code_id)
);

CREATE TABLE custom_med_conditions (
    med_cond_id int NOT NULL PRIMARY KEY,
    description nvarchar(40),
    seq_no int,
    show_in_kiosk varchar(1),
    status nvarchar(10)
);

CREATE TABLE diagnostic_codes (
    diagnostic_id int NOT NULL PRIMARY KEY,
    category nvarchar(30),
    code nvarchar(14),
    create_dt datetime,
    create_employee_id int,
    description nvarchar(200),
    external_diagnostic_id nvarchar(20),
    is_icd10 varchar(1),
    row_version int,
    snomed_ct_id bigint,
    status nvarchar(10)
);

CREATE TABLE dynamic_combos (
    dynamic_combo_id int NOT NULL PRIMARY KEY,
    description nvarchar(100),
    screen_id int
);

CREATE TABLE dynamic_combos_options (
    dynamic_combo_id int NOT NULL,
    dynamic_combo_option_id int NOT NULL,
    description nvarchar(500),
    sequence_no int,
    PRIMARY KEY (dynamic_combo_id, dynamic_combo_option_id)
);

CREATE TABLE education (
    education_id int NOT NULL PRIMARY KEY,
    append_to_url nvarchar(200),
    description nvarchar(50),
    external_source nvarchar(200),
    launch_path nvarchar(200),
    status nvarchar(10)
);

CREATE TABLE employees (
    employee_id int NOT NULL PRIMARY KEY,
    Active varchar(6),
    emergency_security_id int,
    Expiration_dt datetime,
    first_name nvarchar(50),
    force_password_change varchar(1),
    last_name nvarchar(50),
    listen_for_alerts varchar(1),
    listen_for_kiosk_checkin_alerts varchar(1),
    logon_id nvarchar(50),
    middle_initial nvarchar(30),
    password nvarchar(100),
    pin_number nvarchar(4),
    pref_lang int,
    provider_id int,
    reset_password varchar(1),
    security_id int,
    sends_reminders varchar(1),
    suspended varchar(1),
    Suspense_clear_dt datetime,
    Title nvarchar(50),
    verify_pin nvarchar(4)
);

CREATE TABLE exam_of_systems (
    exam_of_systems_id int NOT NULL PRIMARY KEY,
    description nvarchar(60)
);

CREATE TABLE exam_of_systems_options (
    exam_of_systems_id int NOT NULL,
    option_id int NOT NULL,
    create_dt datetime,
    description nvarchar(60),
    print_description nvarchar(max),
    row_version int,
    sequence_no int,
    status nvarchar(10),
    PRIMARY KEY (exam_of_systems_id, option_id)
);

CREATE TABLE fee_profiles (
    fee_profile_id int NOT NULL PRIMARY KEY,
    create_dt datetime,
    create_employee_id int,
    default_fee_profile varchar(1),
    description nvarchar(50),
    row_version int,
    status nvarchar(10)
);

CREATE TABLE fee_profiles_cpt_amt (
    fee_profile_id int NOT NULL,
    cpt_code_id int NOT NULL,
    create_dt datetime,
    create_employee_id int,
    fee_amt money,
    patient_copay money,
    plan_fee money,
    row_version int,
    update_dt datetime,
    update_employee_id int,
    PRIMARY KEY (fee_profile_id, cpt_code_id)
);

CREATE TABLE form_groups (
    form_group_id int NOT NULL PRIMARY KEY,
    default_form_group varchar(1),
    description nvarchar(50),
    status nvarchar(10)
);

CREATE TABLE form_groups_details (
    form_id int NOT NULL,
    form_group_id int NOT NULL,
    description nvarchar(50),
    display_on_summary varchar(1),
    duration nvarchar(20),
    file_path nvarchar(255),
    image_type_id int,
    instructions nvarchar(200),
    sequence_no int,
    signature_pos_x int,
    signature_pos_y int,
    PRIMARY KEY (form_id, form_group_id)
);

CREATE TABLE goal_options (
    option_id int NOT NULL PRIMARY KEY,
    description nvarchar(50),
    option_type_id int,
    status nvarchar(10)
);

CREATE TABLE guarantor (
    guarantor_id int NOT NULL PRIMARY KEY,
    address_1 nvarchar(40),
    address_2 nvarchar(40),
    city nvarchar(40),
    create_dt datetime,
    create_employee_id int,
    date_of_birth datetime,
    first_name nvarchar(60),
    last_name nvarchar(60),
    middle_initial nvarchar(30),
    phone_1 nvarchar(50),
    row_version int,
    sex nvarchar(10),
    state nvarchar(2),
    status nvarchar(10),
    zip nvarchar(10)
);

CREATE TABLE image_areas (
    image_areas_id int NOT NULL PRIMARY KEY,
    body_side varchar(1),
    description nvarchar(60),
    image_id int,
    status nvarchar(10)
);

CREATE TABLE image_type (
    image_type_id int NOT NULL PRIMARY KEY,
    copy_image varchar(1),
    description nvarchar(50),
    file_type nvarchar(20),
    slider_default smallint,
    start_path nvarchar(100),
    use_default_program varchar(1)
);

CREATE TABLE insurance (
    insurance_id int NOT NULL PRIMARY KEY,
    address1 nvarchar(40),
    address2 nvarchar(40),
    allowed_profile_id int,
    always_use_case_provider varchar(1),
    auto_set_secondary_to_filed varchar(1),
    box11_b_claim_no varchar(1),
    box31_file_sig varchar(1),
    box_12_two_digit_year varchar(1),
    box_15 nvarchar(30),
    box_17_a nvarchar(20),
    box_17_b nvarchar(20),
    box_24_e nvarchar(20),
    box_24_i nvarchar(20),
    box_24_j nvarchar(20),
    box_24i_blank_qualifier varchar(1),
    box_25 nvarchar(20),
    box_29 nvarchar(20),
    box_31 nvarchar(30),
    box_32 nvarchar(30),
    box_32_a nvarchar(20),
    box_32_b nvarchar(30),
    box_33 nvarchar(30),
    box_33_a nvarchar(20),
    box_33_b nvarchar(30),
    city nvarchar(40),
    claims_sent nvarchar(20),
    clearinghouse_id int,
    comments nvarchar(500),
    create_dt datetime,
    create_employee_id int,
    do_not_duplicate_self varchar(1),
    do_not_remove_dx_chars varchar(1),
    do_not_send_initial_dt varchar(1),
    do_not_send_onset_dt varchar(1),
    do_not_send_zero_charges varchar(1),
    do_not_show_phys_name varchar(1),
    efile_amt_f5_segment varchar(1),
    efile_cr2_segment varchar(1),
    efile_force_nm1_77 varchar(1),
    efile_force_nm1_82 varchar(1),
    efile_include_secondary varchar(1),
    efile_nm1_82_as_facility varchar(1),
    efile_supervising_provider varchar(1),
    efile_taxonomy varchar(1),
    efile_taxonomy_type nvarchar(20),
    ext_1 nvarchar(10),
    ext_2 nvarchar(10),
    facility_taxonomy nvarchar(15),
    fax1 nvarchar(30),
    fax2 nvarchar(30),
    group_insurance varchar(1),
    limit_claims_to_1_date varchar(1),
    name nvarchar(60),
    no_dmg_2010ba_when_non_self varchar(1),
    no_place_service_sv1 varchar(1),
    non_primary_claims_sent nvarchar(20),
    payer_id nvarchar(60),
    payer_sub_id nvarchar(60),
    payer_type nvarchar(20),
    phone1 nvarchar(30),
    phone2 nvarchar(30),
    phys_sig_first_name_first varchar(1),
    remove_addr2_blank varchar(1),
    row_version int,
    sop_id nvarchar(20),
    state nvarchar(2),
    status nvarchar(10),
    use_dk_rendering_provider varchar(1),
    use_rendering_for_refer_prov varchar(1),
    zip nvarchar(10)
);

CREATE TABLE insurance_linked (
    insurance_id int NOT NULL,
    linked_insurance_id int NOT NULL,
    create_dt datetime,
    create_employee_id int,
    row_version int,
    PRIMARY KEY (insurance_id, linked_insurance_id)
);

CREATE TABLE insurance_modifiers (
    insurance_id int NOT NULL,
    cpt_code_id int NOT NULL,
    alt_cpt_code nvarchar(20),
    dont_file_to_insurance varchar(1),
    modifier_1 nvarchar(10),
    modifier_2 nvarchar(10),
    modifier_3 nvarchar(10),
    non_specific nvarchar(80),
    patient_copay money,
    PRIMARY KEY (insurance_id, cpt_code_id)
);

CREATE TABLE kiosk_custom_answers (
    answer_id int NOT NULL,
    question_id int NOT NULL,
    answer_text nvarchar(200),
    sequence_no int,
    PRIMARY KEY (answer_id, question_id)
);

CREATE TABLE kiosk_custom_questions (
    question_id int NOT NULL PRIMARY KEY,
    answer_type nvarchar(20),
    multi_select varchar(1),
    question_txt nvarchar(200),
    required varchar(1),
    sequence_no int,
    status nvarchar(10)
);

CREATE TABLE kiosk_medication (
    medication_id int NOT NULL PRIMARY KEY,
    kiosk_allergy_status nvarchar(10),
    kiosk_medication_id int,
    sequence_no int,
    status nvarchar(10)
);

CREATE TABLE kiosk_settings (
    kiosk_id int NOT NULL,
    language_id int NOT NULL,
    alert_on_outcome_assessment varchar(1),
    allow_new_complaints varchar(1),
    alternate_on_screen_signing varchar(1),
    camera_image_type_id int,
    camera_name nvarchar(100),
    camera_remove_old_image varchar(1),
    camera_resolution nvarchar(100),
    camera_zoom int,
    capture_doing varchar(1),
    capture_frequency varchar(1),
    capture_intensity varchar(1),
    capture_medical_history varchar(1),
    capture_mva_details varchar(1),
    capture_picture varchar(1),
    capture_severity varchar(1),
    capture_subjective varchar(1),
    default_lang_id int,
    default_outcome int,
    dla_instructions nvarchar(300),
    enable_language_select varchar(1),
    enable_new_patient_sign_in varchar(1),
    export_checkin_file varchar(1),
    family_check_in varchar(1),
    fast_final_screen varchar(1),
    final_image_path nvarchar(100),
    final_message nvarchar(300),
    final_screen_seconds int,
    force_complaint varchar(1),
    force_subjective varchar(1),
    header_image_left_path nvarchar(100),
    header_image_right_path nvarchar(100),
    hide_new_pat_options varchar(1),
    hide_no_problems varchar(1),
    kiosk_form_signing varchar(1),
    language_selector_top_right varchar(1),
    max_outcomes int,
    med_hist_instructions nvarchar(300),
    mva_instructions nvarchar(300),
    mva_outcome int,
    neck_disability_instructions nvarchar(300),
    new_patient_signin_PIN nvarchar(4),
    oswestry_instructions nvarchar(300),
    outcome_1 int,
    outcome_1_every nvarchar(100),
    outcome_2 int,
    outcome_2_every nvarchar(100),
    outcome_3 int,
    outcome_3_every nvarchar(100),
    pain_disability_instructions nvarchar(300),
    phone_pattern_1 nvarchar(100),
    phone_pattern_2 nvarchar(100),
    phone_pattern_3 nvarchar(100),
    rolland_instructions nvarchar(300),
    show_allergies_screen varchar(1),
    show_medications_screen varchar(1),
    show_prior_selected_complaints varchar(1),
    sign_in_instructions nvarchar(300),
    sign_in_only varchar(1),
    sign_in_only_with_outcome varchar(1),
    signature_message nvarchar(300),
    signature_on_screen varchar(1),
    signature_pad_available varchar(1),
    skip_new_pat_complaints varchar(1),
    status nvarchar(10),
    welcome_image_path nvarchar(100),
    welcome_message_existing nvarchar(300),
    welcome_message_kiosk nvarchar(300),
    welcome_message_new nvarchar(300),
    work_outcome int,
    PRIMARY KEY (kiosk_id, language_id)
);

CREATE TABLE language (
    language_id int NOT NULL PRIMARY KEY,
    description nvarchar(50)
);

CREATE TABLE manufacturer (
    manufacturer_id int NOT NULL PRIMARY KEY,
    address_1 nvarchar(40),
    address_2 nvarchar(40),
    city nvarchar(40),
    create_dt datetime,
    create_employee_id int,
    description nvarchar(60),
    email_address nvarchar(100),
    first_name nvarchar(60),
    last_name nvarchar(60),
    phone_1 nvarchar(50),
    phone_2 nvarchar(50),
    row_version int,
    state nvarchar(2),
    status nvarchar(10),
    zip nvarchar(10)
);

CREATE TABLE medications (
    medications_id int NOT NULL PRIMARY KEY,
    medication nvarchar(100),
    status nvarchar(10)
);

CREATE TABLE note_types (
    note_type_id int NOT NULL PRIMARY KEY,
    description nvarchar(60),
    note_text nvarchar(max),
    note_type_color nvarchar(30),
    status nvarchar(10)
);

CREATE TABLE office_employee_mapping (
    mapped_id int NOT NULL PRIMARY KEY,
    employee_id int,
    office_id int,
    sequence_no int
);

CREATE TABLE office_provider_mapping (
    mapped_id int NOT NULL PRIMARY KEY,
    office_id int,
    provider_id int,
    sequence_no int
);

CREATE TABLE offices (
    office_id int NOT NULL PRIMARY KEY,
    address1 nvarchar(40),
    address2 nvarchar(40),
    city nvarchar(40),
    email_address nvarchar(100),
    logo_path nvarchar(100),
    name nvarchar(60),
    phone1 nvarchar(30),
    state nvarchar(2),
    zip nvarchar(10)
);

CREATE TABLE order_indications (
    order_indication_id int NOT NULL PRIMARY KEY,
    description nvarchar(50),
    order_type nvarchar(20),
    status nvarchar(10)
);

CREATE TABLE order_options (
    order_option_id int NOT NULL PRIMARY KEY,
    description nvarchar(50),
    order_type nvarchar(20),
    status nvarchar(10)
);

CREATE TABLE orders (
    order_id int NOT NULL PRIMARY KEY,
    code nvarchar(50),
    coding_system nvarchar(20),
    description nvarchar(50),
    order_type nvarchar(20),
    result_type varchar(1),
    status nvarchar(10)
);

CREATE TABLE outcome_areas (
    outcome_no int NOT NULL,
    image_areas_id int NOT NULL,
    create_dt datetime,
    PRIMARY KEY (outcome_no, image_areas_id)
);

CREATE TABLE patient (
    patient_id int NOT NULL PRIMARY KEY,
    address_1 nvarchar(40),
    address_2 nvarchar(40),
    city nvarchar(40),
    clia_no nvarchar(15),
    commercial_no nvarchar(15),
    company_name nvarchar(60),
    company_referral varchar(16),
    contact_type varchar(6),
    create_dt datetime,
    create_employee_id int,
    credentials nvarchar(30),
    date_of_birth datetime,
    direct_email nvarchar(100),
    email_address nvarchar(40),
    ext_1 nvarchar(10),
    ext_2 nvarchar(10),
    external_patient_id nvarchar(30),
    fax1 nvarchar(50),
    fax2 nvarchar(50),
    first_name nvarchar(60),
    industrial_acc_no nvarchar(15),
    last_name nvarchar(60),
    license_no nvarchar(30),
    location_no nvarchar(15),
    middle_initial nvarchar(30),
    mobile_phone_1 nvarchar(50),
    nick_name nvarchar(30),
    npi nvarchar(10),
    phone_1 nvarchar(50),
    phone_2 nvarchar(50),
    referral varchar(1),
    row_version int,
    sex nvarchar(10),
    ssn nvarchar(11),
    state nvarchar(2),
    status nvarchar(10),
    tax_ein_no nvarchar(30),
    taxonomy_code nvarchar(15),
    title nvarchar(20),
    upin nvarchar(30),
    zip nvarchar(10)
);

CREATE TABLE patient_condition (
    patient_id int NOT NULL,
    case_id int NOT NULL,
    condition_id int NOT NULL,
    create_dt datetime,
    create_employee_id int,
    end_dt datetime,
    onset_initial_dt datetime,
    onset_initial_dt_type nvarchar(20),
    other_dt datetime,
    other_dt_type nvarchar(20),
    row_version int,
    start_dt datetime,
    PRIMARY KEY (patient_id, case_id, condition_id)
);

CREATE TABLE patient_images (
    image_path nvarchar(255)
);

CREATE TABLE phrases (
    phrase_id int NOT NULL PRIMARY KEY,
    category_id int,
    create_dt datetime,
    phrase_code nvarchar(10),
    phrase_text nvarchar(max),
    row_version int,
    screen_part_id int
);

CREATE TABLE phys_exam_diagnosis (
    visit_id int NOT NULL,
    diagnostic_id int NOT NULL,
    create_dt datetime,
    create_employee_id int,
    row_version int,
    sequence_no int,
    PRIMARY KEY (visit_id, diagnostic_id)
);

CREATE TABLE provider_override_settings (
    provider_id int NOT NULL,
    override_settings_id int NOT NULL,
    bill_with nvarchar(20),
    insurance_id int,
    tax_id nvarchar(20),
    PRIMARY KEY (provider_id, override_settings_id)
);

CREATE TABLE providers (
    provider_id int NOT NULL PRIMARY KEY,
    added_to_physiotec varchar(1),
    address1 nvarchar(40),
    address2 nvarchar(40),
    city nvarchar(40),
    commercial_no nvarchar(15),
    create_dt datetime,
    create_employee_id int,
    email_address nvarchar(100),
    external_provider_id nvarchar(30),
    fax nvarchar(30),
    first_name nvarchar(30),
    friday varchar(1),
    friday_break_end_time nvarchar(10),
    friday_break_start_time nvarchar(10),
    friday_end_time nvarchar(10),
    friday_start_time nvarchar(10),
    industrial_acc_no nvarchar(15),
    initial nvarchar(30),
    last_name nvarchar(30),
    license_no nvarchar(30),
    main_provider varchar(1),
    misc nvarchar(200),
    monday varchar(1),
    monday_break_end_time nvarchar(10),
    monday_break_start_time nvarchar(10),
    monday_end_time nvarchar(10),
    monday_start_time nvarchar(10),
    MUStage nvarchar(20),
    note_signer varchar(1),
    npi nvarchar(10),
    pay_to_address_in_efile varchar(1),
    phone1 nvarchar(30),
    phone2 nvarchar(30),
    provider_header nvarchar(30),
    rcopia_password nvarchar(30),
    rcopia_user_id nvarchar(30),
    revenue_code nvarchar(10),
    row_version int,
    saturday varchar(1),
    saturday_break_end_time nvarchar(10),
    saturday_break_start_time nvarchar(10),
    saturday_end_time nvarchar(10),
    saturday_start_time nvarchar(10),
    seq_no int,
    signature varbinary(max),
    signature_file nvarchar(100),
    signature_image image,
    signature_text nvarchar(500),
    ssn nvarchar(11),
    state nvarchar(2),
    status nvarchar(10),
    sunday varchar(1),
    sunday_break_end_time nvarchar(10),
    sunday_break_start_time nvarchar(10),
    sunday_end_time nvarchar(10),
    sunday_start_time nvarchar(10),
    tax_ein_no nvarchar(30),
    taxonomy_code nvarchar(15),
    thursday varchar(1),
    thursday_break_end_time nvarchar(10),
    thursday_break_start_time nvarchar(10),
    thursday_end_time nvarchar(10),
    thursday_start_time nvarchar(10),
    tuesday varchar(1),
    tuesday_break_end_time nvarchar(10),
    tuesday_break_start_time nvarchar(10),
    tuesday_end_time nvarchar(10),
    tuesday_start_time nvarchar(10),
    type_of_bill_2 nvarchar(3),
    upin nvarchar(30),
    use_default_provider_address varchar(1),
    wednesday varchar(1),
    wednesday_break_end_time nvarchar(10),
    wednesday_break_start_time nvarchar(10),
    wednesday_end_time nvarchar(10),
    wednesday_start_time nvarchar(10),
    zip nvarchar(10)
);

CREATE TABLE referral_source (
    source_id int NOT NULL PRIMARY KEY,
    description nvarchar(60),
    status nvarchar(10)
);

CREATE TABLE review_of_systems (
    review_of_systems_id int NOT NULL PRIMARY KEY,
    description nvarchar(60)
);

CREATE TABLE review_of_systems_options (
    review_of_systems_id int NOT NULL,
    option_id int NOT NULL,
    description nvarchar(60),
    print_description nvarchar(max),
    sequence_no int,
    status nvarchar(10),
    PRIMARY KEY (review_of_systems_id, option_id)
);

CREATE TABLE screen_parts (
    screen_part_id int NOT NULL PRIMARY KEY,
    description nvarchar(100)
);

CREATE TABLE security (
    security_id int NOT NULL PRIMARY KEY,
    allow_admin varchar(1),
    allow_edit_case varchar(1),
    allow_edit_clinical_decisions varchar(1),
    allow_edit_patient varchar(1),
    allow_edit_visit varchar(1),
    allow_employee_hours_edit varchar(1),
    allow_new_case varchar(1),
    allow_new_patient varchar(1),
    allow_new_visit varchar(1),
    allow_reports varchar(1),
    allow_see_clinical_decisions varchar(1),
    allow_transaction_dt_edit varchar(1),
    allow_transaction_edit varchar(1),
    allow_transaction_edit_always varchar(1),
    allow_transaction_frm_app_edit varchar(1),
    dont_allow_billing_codes_access varchar(1),
    dont_allow_employee_access varchar(1),
    dont_allow_security_access varchar(1),
    name nvarchar(40)
);

CREATE TABLE states (
    state nvarchar(2) NOT NULL PRIMARY KEY,
    name nvarchar(40)
);

CREATE TABLE system_settings (
    system_id int NOT NULL PRIMARY KEY,
    accident_collision_label nvarchar(20),
    add_TodaysTreatments_OnTop varchar(1),
    adjunctive_treatment_id int,
    adjustment_treatment_id int,
    allow_max_chars_worxphrase varchar(1),
    allow_scenario_overlay varchar(1),
    ask_exam_type varchar(1),
    ask_if_notes_complete varchar(1),
    ask_soap_type varchar(1),
    assigned_provider_treating_provider varchar(1),
    auto_check_out varchar(1),
    auto_check_out_appointments varchar(1),
    auto_highlight_sublux_on_treatment varchar(1),
    auto_load_external_images varchar(1),
    auto_select_include_assessment varchar(1),
    auto_select_include_objective varchar(1),
    auto_select_include_plan varchar(1),
    automatic_logoff_seconds int,
    blank_line_complaints varchar(1),
    blank_line_plan varchar(1),
    bold_title_complaints varchar(1),
    bold_title_plan varchar(1),
    calculate_regions_on_charges varchar(1),
    charges_category_id int,
    charges_sort_order varchar(4),
    check_for_office_alerts varchar(1),
    check_for_updates varchar(1),
    chiro8000_auto_load varchar(1),
    chiro8000_export_file nvarchar(20),
    chiro8000_export_path nvarchar(100),
    chiro8000_import_every nvarchar(20),
    chiro8000_import_path nvarchar(100),
    chiro8000_patient_file nvarchar(20),
    chirointake_default_existing_patient varchar(1),
    chirointake_import_demographics varchar(1),
    close_form_on_save varchar(1),
    complaint_copy_level nvarchar(20),
    copy_2nd_prov_visit varchar(1),
    copy_exams_of_systems varchar(1),
    copy_func_limit_visit varchar(1),
    copy_image_data varchar(1),
    copy_mri_results_visit varchar(1),
    copy_review_of_systems varchar(1),
    copy_xray_findings_visit varchar(1),
    current_patients_name_display_rule varchar(2),
    current_patients_name_display_rule_inc varchar(1),
    current_patients_sort_default varchar(7),
    custom_highlight_time nvarchar(15),
    days_in_period nvarchar(5),
    default_highlighter_color nvarchar(14),
    default_pen_color nvarchar(14),
    default_pen_width nvarchar(5),
    default_travel_card_trends varchar(1),
    default_treatment_image_lat varchar(1),
    default_trends_graph nvarchar(20),
    default_trends_to nvarchar(20),
    diagnosis_category_id int,
    display_images_on_summary varchar(1),
    display_notes_instead_of_image varchar(1),
    display_patient_summary varchar(1),
    display_sublux_on_summary varchar(1),
    dual_areas_break_at_extrem int,
    dual_areas_break_at_other int,
    dual_areas_break_at_spine int,
    eclipse_case_import varchar(1),
    eclipse_dde_patient varchar(1),
    eclipse_file_1 nvarchar(20),
    eclipse_file_2 nvarchar(20),
    eclipse_file_3 nvarchar(20),
    eclipse_import_every nvarchar(20),
    eclipse_path nvarchar(100),
    eclipse_shift_by_8 varchar(1),
    eclipse_single_client varchar(1),
    eclipse_use_case_description varchar(1),
    eclipse_use_provider varchar(1),
    enable_australian_settings varchar(3),
    enable_automatic_logoff varchar(1),
    enable_canadian_settings varchar(3),
    enable_chiro8000 varchar(1),
    enable_chiro_intake_sync varchar(1),
    enable_custom_report_titles varchar(1),
    enable_drfirst varchar(1),
    enable_dual_treatment_areas varchar(1),
    enable_eclipse varchar(1),
    enable_eclipse_message_id varchar(1),
    enable_ezbis varchar(1),
    enable_generic varchar(1),
    enable_genius varchar(1),
    enable_inphase varchar(1),
    enable_linkrunner varchar(1),
    enable_listings_on_treatment varchar(1),
    enable_medisoft varchar(1),
    enable_multi_office varchar(1),
    enable_notes_locking varchar(1),
    enable_onset_in_diagnosis varchar(1),
    enable_ortho_config varchar(1),
    enable_patient_scanning varchar(1),
    enable_plan_counter varchar(1),
    enable_pmp varchar(1),
    enable_prior_fixation varchar(1),
    enable_prior_subluxation varchar(1),
    enable_scenarios varchar(1),
    enable_spellchecking varchar(1),
    enable_treatment_delete_all varchar(1),
    enable_visit_surfing varchar(1),
    encryption_cleanup varchar(1),
    enforce_computer_server_time varchar(1),
    erase_screen_allowed varchar(1),
    expand_notes_text varchar(1),
    external_exam_wf_id int,
    external_soap_wf_id int,
    external_xrays nvarchar(25),
    ezbis_auto_load varchar(1),
    ezbis_export_path nvarchar(100),
    ezbis_file nvarchar(20),
    ezbis_import_every nvarchar(20),
    ezbis_path nvarchar(100),
    fix_patient_image_rotation varchar(1),
    force_treatment_provider varchar(1),
    generic_check_in_out_file nvarchar(20),
    generic_export_file nvarchar(20),
    generic_export_path nvarchar(100),
    generic_import_every nvarchar(5),
    generic_import_path nvarchar(100),
    generic_patient_file nvarchar(20),
    genius_export_path nvarchar(100),
    genius_import_every nvarchar(20),
    genius_import_path nvarchar(100),
    genius_patient_file nvarchar(20),
    group_charge_export_split nvarchar(20),
    hide_missed_appointments varchar(1),
    hide_phone varchar(1),
    hide_soap_opening_sentence varchar(1),
    hide_ssn varchar(1),
    hl7_enable_proclaim varchar(1),
    hl7_include_evn varchar(1),
    hl7_increment_ft_msg varchar(1),
    home_button_launch_current_patients varchar(1),
    image_import_path nvarchar(100),
    include_guarantors_medisoft varchar(1),
    incomplete_by_checkedin_provider varchar(1),
    incomplete_maintain_visit_type varchar(1),
    incomplete_note_days int,
    incomplete_notes_sort_default varchar(8),
    inphase_auto_load varchar(1),
    inphase_diagnosis_file nvarchar(20),
    inphase_dont_send_diagnosis varchar(1),
    inphase_export_file nvarchar(20),
    inphase_export_path nvarchar(100),
    inphase_import_every nvarchar(20),
    inphase_import_path nvarchar(100),
    inphase_office_file nvarchar(20),
    inphase_patient_file nvarchar(20),
    inphase_procedures_file nvarchar(20),
    inphase_providers_file nvarchar(20),
    kiosk_signature_title nvarchar(60),
    launch_checkin_assignments varchar(1),
    linkrunner_export_path nvarchar(100),
    linkrunner_file nvarchar(20),
    linkrunner_import_every nvarchar(20),
    linkrunner_import_path nvarchar(100),
    linkrunner_patient_file nvarchar(20),
    log_print_title nvarchar(25),
    logged_on_provider_treating_provider varchar(1),
    mail_authenticate varchar(1),
    mail_password nvarchar(40),
    mail_port nvarchar(5),
    mail_receive_password nvarchar(40),
    mail_receive_username nvarchar(40),
    mail_secure_ssl nvarchar(20),
    mail_server nvarchar(50),
    mail_username nvarchar(50),
    medical_assist_into_closing varchar(3),
    medisoft_connection_type nvarchar(20),
    medisoft_file nvarchar(20),
    medisoft_password nvarchar(15),
    medisoft_path nvarchar(100),
    medisoft_user_id nvarchar(15),
    multiple_patient_launching varchar(1),
    neuro_reflex_plus varchar(1),
    nick_name_rule varchar(7),
    no_copy_assessment_comments varchar(1),
    no_copy_custom_exam_screen1 varchar(1),
    no_copy_custom_exam_screen10 varchar(1),
    no_copy_custom_exam_screen2 varchar(1),
    no_copy_custom_exam_screen3 varchar(1),
    no_copy_custom_exam_screen4 varchar(1),
    no_copy_custom_exam_screen5 varchar(1),
    no_copy_custom_exam_screen6 varchar(1),
    no_copy_custom_exam_screen7 varchar(1),
    no_copy_custom_exam_screen8 varchar(1),
    no_copy_custom_exam_screen9 varchar(1),
    no_copy_custom_screen1 varchar(1),
    no_copy_custom_screen10 varchar(1),
    no_copy_custom_screen2 varchar(1),
    no_copy_custom_screen3 varchar(1),
    no_copy_custom_screen4 varchar(1),
    no_copy_custom_screen5 varchar(1),
    no_copy_custom_screen6 varchar(1),
    no_copy_custom_screen7 varchar(1),
    no_copy_custom_screen8 varchar(1),
    no_copy_custom_screen9 varchar(1),
    no_copy_objective_comments varchar(1),
    no_copy_plan_comments varchar(1),
    no_copy_plan_goals varchar(1),
    no_copy_subjective_comments varchar(1),
    no_copy_today_treatment_log varchar(1),
    no_copy_today_treatments varchar(1),
    no_copy_treatment_comments varchar(1),
    no_print_accident_desc varchar(4),
    no_print_diagnosis_soap varchar(1),
    no_print_med_hist varchar(4),
    no_print_social_hist varchar(4),
    not_copy_charges varchar(1),
    notes_locking_no_days nvarchar(2),
    notes_locking_password nvarchar(15),
    one_click_combo_drop varchar(1),
    only_highlight_sublux varchar(1),
    overall_health varchar(14),
    overall_pain varchar(12),
    Override_Kiosk_Signing_Visit_Dt varchar(1),
    pay_period_start_dt datetime,
    pdf_export_path nvarchar(100),
    pdf_password nvarchar(15),
    picture_1_path nvarchar(100),
    picture_2_path nvarchar(100),
    picture_3_path nvarchar(100),
    picture_4_path nvarchar(100),
    picture_5_path nvarchar(100),
    plan_sort_order varchar(3),
    pmp_auto_load varchar(1),
    pmp_check_in_out_file nvarchar(20),
    pmp_doctor_file nvarchar(20),
    pmp_export_file nvarchar(20),
    pmp_export_path nvarchar(100),
    pmp_import_every nvarchar(20),
    pmp_import_path nvarchar(100),
    pmp_patient_file nvarchar(20),
    post_procedure_signing varchar(1),
    post_signature_title nvarchar(60),
    print_accident_date_in_header varchar(1),
    print_adjustment_as_fixation varchar(1),
    print_all_new_page varchar(1),
    print_allergies nvarchar(20),
    print_detailed_goals_soap varchar(1),
    print_diagnosis_as_list varchar(1),
    print_diagnosis_in_assessment varchar(1),
    print_diagnosis_list_enumeration varchar(1),
    print_fixation_notes varchar(1),
    print_insurance_co_name varchar(1),
    print_log_in_today_treatment varchar(1),
    print_medications nvarchar(20),
    print_middle_name varchar(1),
    print_note_car_return varchar(1),
    print_note_on_top varchar(1),
    print_outcomes_in_soap varchar(1),
    print_patient_signature nvarchar(20),
    print_plan_as_list varchar(1),
    print_plan_counter varchar(1),
    print_plan_list_enumeration varchar(1),
    print_post_procedure_signature nvarchar(20),
    print_Review_And_Examinations_InBold varchar(1),
    print_signature nvarchar(20),
    print_signatures_horz varchar(1),
    print_ssn_in_header varchar(1),
    print_sublux_details varchar(1),
    print_sublux_on_exam varchar(1),
    print_sublux_on_soap varchar(1),
    print_today_treatment_in_exam varchar(1),
    print_travel_card_oldest_newest varchar(1),
    print_treatment_always varchar(1),
    print_treatment_diagnosis varchar(1),
    print_treatment_list_enumeration varchar(1),
    print_treatment_purpose varchar(1),
    print_treatments_as_list varchar(1),
    print_treatments_order_entered varchar(1),
    print_using_custom_template varchar(1),
    prompt_erase_warning varchar(1),
    range_no_print_exam_dates varchar(1),
    region_1_2_charge_id int,
    region_3_4_charge_id int,
    region_5_charge_id int,
    rehab_treatment_id int,
    remember_last_search varchar(1),
    rom_cmb_default varchar(1),
    rom_type_default nvarchar(20),
    scan_compression nvarchar(20),
    scan_device nvarchar(100),
    scan_logging varchar(1),
    scan_path nvarchar(100),
    scan_protocol nvarchar(20),
    scanning_open_to varchar(4),
    scanning_prefix nvarchar(5),
    scanning_suffix nvarchar(5),
    search_by_dob varchar(1),
    search_by_phone varchar(1),
    show_address_in_office varchar(1),
    show_dob_instead_room_no varchar(1),
    show_edit_comments_on_marked varchar(1),
    show_external_patient_no varchar(1),
    show_listings_only varchar(1),
    show_ndc_rxnorm_codes varchar(1),
    show_notes_phrase nvarchar(20),
    skip_address_1 nvarchar(20),
    skip_first_name nvarchar(20),
    skip_last_name nvarchar(20),
    soap_order varchar(4),
    sort_custom_complaints varchar(1),
    sort_visit_types varchar(1),
    start_sublux_on_soap varchar(1),
    subluxations_font_size nvarchar(20),
    subluxations_full_length varchar(1),
    subluxations_show_selected_first varchar(1),
    substitute_export_path nvarchar(100),
    substitute_import_path nvarchar(100),
    substitute_replace nvarchar(20),
    substitute_with nvarchar(20),
    system_path nvarchar(100),
    tab_interface_close_box_at_end varchar(1),
    tax_rate nvarchar(5),
    time_offset nvarchar(20),
    treatment_area_no_spill varchar(1),
    treatment_lat_image_path nvarchar(100),
    treatment_row_move varchar(1),
    treatment_sort_order varchar(4),
    update_visit_reason_checkInOut varchar(1),
    use_classic_single_patient varchar(1),
    use_joint_dysfunction varchar(1),
    use_unc_paths varchar(1),
    xray_auto_import varchar(1),
    xray_export_path nvarchar(100),
    xray_image_type_id int,
    xray_import_export_company nvarchar(20),
    xray_import_path nvarchar(100),
    xray_patient_file nvarchar(20)
);

CREATE TABLE treatment_area (
    treatment_area_id int NOT NULL PRIMARY KEY,
    area nvarchar(60),
    major_group nvarchar(20),
    print_as_entered varchar(1),
    region int,
    seq_no int,
    status nvarchar(10),
    treatment_area_cat_id int
);

CREATE TABLE treatments (
    treatment_id int NOT NULL PRIMARY KEY,
    description nvarchar(60),
    sequence_no int,
    status nvarchar(10),
    treatment_cat_id int
);

CREATE TABLE visit_type (
    visit_type_id int NOT NULL PRIMARY KEY,
    create_dt datetime,
    create_employee_id int,
    description nvarchar(60),
    dont_check_in varchar(1),
    dont_count_as_appt varchar(1),
    initial_exam varchar(1),
    kiosk_no_create_visit varchar(1),
    office_visit varchar(1),
    row_version int,
    seq_no int,
    skip_vortex varchar(1),
    status nvarchar(10),
    visit_duration int,
    visit_stage nvarchar(20),
    visit_type nvarchar(20),
    visit_type_color nvarchar(20),
    wf_id int
);

CREATE TABLE visits (
    visit_id int NOT NULL PRIMARY KEY,
    case_id int,
    patient_id int,
    visit_date datetime,
    visit_type_id int
);

CREATE TABLE wf_categories (
    wf_id int NOT NULL,
    wf_category_id int NOT NULL,
    name nvarchar(50),
    sequence_no int,
    PRIMARY KEY (wf_id, wf_category_id)
);

CREATE TABLE workflow_items (
    wf_item_id int NOT NULL,
    language_id int NOT NULL,
    screen_id int NOT NULL,
    name nvarchar(50),
    PRIMARY KEY (wf_item_id, language_id, screen_id)
);

CREATE TABLE workflows (
    wf_id int NOT NULL PRIMARY KEY,
    name nvarchar(50),
    sequence int
);

-- Rows the program needs in order to run.
INSERT INTO case_type (case_type_id, description, status) VALUES (-5, 'Default', 'Active');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-138, 'Kiosk question answer types', 'select ''Text'', ''Text'' union all select ''Yes/No'', ''Yes/No'' union all select ''List'', ''List''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-131, 'Provider work times (the screen adds the times itself and removes this item)', 'select ''XXX'', ''XXX''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-129, 'X-ray import/export companies', 'select ''Biokinemetrics'', ''Biokinemetrics''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-127, 'Time offsets in hours', 'select ''-12'', ''-12'' union all select ''-11'', ''-11'' union all select ''-10'', ''-10'' union all select ''-9'', ''-9'' union all select ''-8'', ''-8'' union all select ''-7'', ''-7'' union all select ''-6'', ''-6'' union all select ''-5'', ''-5'' union all select ''-4'', ''-4'' union all select ''-3'', ''-3'' union all select ''-2'', ''-2'' union all select ''-1'', ''-1'' union all select ''0'', ''0'' union all select ''1'', ''1'' union all select ''2'', ''2'' union all select ''3'', ''3'' union all select ''4'', ''4'' union all select ''5'', ''5'' union all select ''6'', ''6'' union all select ''7'', ''7'' union all select ''8'', ''8'' union all select ''9'', ''9'' union all select ''10'', ''10'' union all select ''11'', ''11'' union all select ''12'', ''12''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-126, 'Trends graph start', 'select ''All Visits'', ''All Visits'' union all select ''Current Case'', ''Current Case'' union all select ''Last Exam'', ''Last Exam''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-123, 'E-filing taxonomy types', 'select ''Performing'', ''Performing'' union all select ''Billing'', ''Billing'' union all select ''Both'', ''Both''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-110, 'How claims are sent', 'select ''By File'', ''By File'' union all select ''By Paper'', ''By Paper''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-108, 'Claim form box 31', 'select ''Provider Name'', ''Provider Name'' union all select ''Provider Name & Title'', ''Provider Name & Title'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-107, 'Claim form box 29', 'select ''Amount Paid'', ''Amount Paid'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-106, 'Claim form box 33b', 'select ''Blank'', ''Blank'' union all select ''Provider Taxonomy'', ''Provider Taxonomy'' union all select ''Office Taxonomy'', ''Office Taxonomy'' union all select ''Provider Commercial No'', ''Provider Commercial No''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-105, 'Claim form box 33a', 'select ''Provider NPI'', ''Provider NPI'' union all select ''Office NPI'', ''Office NPI''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-104, 'Claim form box 33', 'select ''Provider Name & Office Info'', ''Provider Name & Office Info'' union all select ''Office Info'', ''Office Info''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-103, 'Claim form box 32b', 'select ''Blank'', ''Blank'' union all select ''Office Taxonomy'', ''Office Taxonomy'' union all select ''Provider Commercial No'', ''Provider Commercial No''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-102, 'Claim form box 32a; provider override Bill with', 'select ''Office NPI'', ''Office NPI'' union all select ''Provider NPI'', ''Provider NPI'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-101, 'Claim form box 32', 'select ''Office Info'', ''Office Info'' union all select ''Provider Name & Office Info'', ''Provider Name & Office Info'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-100, 'Claim form box 25; provider override Tax ID', 'select ''Practice Tax ID'', ''Practice Tax ID'' union all select ''Provider Tax ID'', ''Provider Tax ID'' union all select ''Provider SSN'', ''Provider SSN''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-99, 'Claim form box 24j', 'select ''Provider NPI'', ''Provider NPI'' union all select ''Office NPI'', ''Office NPI'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-98, 'Claim form box 24i qualifier', 'select ''Blank'', ''Blank'' union all select ''0B'', ''0B'' union all select ''1G'', ''1G'' union all select ''G2'', ''G2'' union all select ''LU'', ''LU'' union all select ''ZZ'', ''ZZ''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-97, 'Claim form box 24e diagnosis pointer', 'select ''Letters'', ''Letters'' union all select ''Numbers'', ''Numbers''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-96, 'Claim form box 17b', 'select ''Referring NPI'', ''Referring NPI'' union all select ''Blank'', ''Blank''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-95, 'Claim form box 17a', 'select ''Blank'', ''Blank'' union all select ''UPIN'', ''UPIN'' union all select ''License No'', ''License No'' union all select ''Commercial No'', ''Commercial No'' union all select ''Taxonomy Code'', ''Taxonomy Code''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-94, 'Claim form box 15', 'select ''Blank'', ''Blank'' union all select ''Initial Treatment Date'', ''Initial Treatment Date'' union all select ''Date of Accident'', ''Date of Accident'' union all select ''Last X-Ray Date'', ''Last X-Ray Date''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-70, 'Meaningful use stages', 'select ''1'', ''Stage 1'' union all select ''2'', ''Stage 2'' union all select ''3'', ''Stage 3''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-66, 'Order coding systems', 'select ''CPT'', ''CPT'' union all select ''HCPCS'', ''HCPCS'' union all select ''LOINC'', ''LOINC'' union all select ''SNOMED-CT'', ''SNOMED-CT''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-52, 'Subluxation font sizes', 'select ''8'', ''8'' union all select ''9'', ''9'' union all select ''10'', ''10'' union all select ''11'', ''11'' union all select ''12'', ''12'' union all select ''14'', ''14''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-41, 'Scan file types', 'select ''PDF'', ''PDF'' union all select ''JPG'', ''JPG'' union all select ''TIF'', ''TIF'' union all select ''BMP'', ''BMP'' union all select ''PNG'', ''PNG''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-40, 'Scan compression', 'select ''None'', ''None'' union all select ''JPEG'', ''JPEG'' union all select ''Group 4'', ''Group 4''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-38, 'Scan transfer protocols', 'select ''Native'', ''Native'' union all select ''Memory'', ''Memory'' union all select ''File'', ''File''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-37, 'Billing server types', 'select ''Local'', ''Local'' union all select ''Remote'', ''Remote''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-30, 'Exam visit stages', 'select ''InEx'', ''Initial Exam'' union all select ''ReEx'', ''Re-Exam'' union all select ''FiEx'', ''Final Exam''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-21, 'Treatment area groups', 'select ''Spine'', ''Spine'' union all select ''Extremity'', ''Extremity'' union all select ''Other'', ''Other''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (-11, 'Status', 'select ''Active'', ''Active'' union all select ''InActive'', ''InActive''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (1, 'Titles', 'select ''Dr.'', ''Dr.'' union all select ''Mr.'', ''Mr.'' union all select ''Mrs.'', ''Mrs.'' union all select ''Ms.'', ''Ms.'' union all select ''Miss'', ''Miss''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (2, 'States', 'select state, state from states order by state');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (5, 'Providers', 'select provider_id, last_name + '', '' + first_name from providers where status = ''Active'' or status is null order by 2');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (7, 'Insurance companies', 'select insurance_id, name from insurance where status = ''Active'' or status is null order by name');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (9, 'Workflows', 'select wf_id, name from workflows order by sequence, name');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (10, 'Security groups', 'select security_id, name from security order by name');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (13, 'Screen parts of phrases', 'select screen_part_id, description from screen_parts order by screen_part_id');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (16, 'Image types', 'select image_type_id, description from image_type order by description');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (18, 'Treatment area categories', 'select 1, ''Adjustment'' union all select 2, ''Adjunctive'' union all select 3, ''Rehab''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (21, 'Phrase categories', 'select category_id, description from categories where cat_type = ''Phrases'' order by sequence_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (24, 'Diagnosis categories', 'select category_id, description from categories where cat_type = ''Diagnosis'' order by sequence_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (25, 'Charge categories', 'select category_id, description from categories where cat_type = ''CPT'' order by sequence_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (26, 'Outcome assessments', 'select 1, ''Oswestry'' union all select 2, ''Neck Disability'' union all select 3, ''Roland Morris'' union all select 4, ''Pain Disability'' union all select 5, ''DLA''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (27, 'Spine treatment areas', 'select treatment_area_id, area from treatment_area where major_group = ''Spine'' and (status = ''Active'' or status is null) order by seq_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (28, 'Extremity treatment areas', 'select treatment_area_id, area from treatment_area where major_group = ''Extremity'' and (status = ''Active'' or status is null) order by seq_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (29, 'Other treatment areas', 'select treatment_area_id, area from treatment_area where major_group = ''Other'' and (status = ''Active'' or status is null) order by seq_no');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (36, 'Languages', 'select language_id, description from language order by language_id');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (60, 'Source of payment codes', 'select ''1'', ''Medicare'' union all select ''2'', ''Medicaid'' union all select ''3'', ''Other Government'' union all select ''4'', ''Department of Corrections'' union all select ''5'', ''Private Health Insurance'' union all select ''6'', ''Blue Cross/Blue Shield'' union all select ''7'', ''Managed Care, Unspecified'' union all select ''8'', ''No Payment from an Organization/Agency/Program/Private Payer Listed'' union all select ''9'', ''Miscellaneous/Other''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (81, 'Payer types (claim filing indicator)', 'select ''09'', ''Self-pay'' union all select ''11'', ''Other Non-Federal Programs'' union all select ''12'', ''Preferred Provider Organization (PPO)'' union all select ''13'', ''Point of Service (POS)'' union all select ''14'', ''Exclusive Provider Organization (EPO)'' union all select ''15'', ''Indemnity Insurance'' union all select ''16'', ''Health Maintenance Organization (HMO) Medicare Risk'' union all select ''17'', ''Dental Maintenance Organization'' union all select ''AM'', ''Automobile Medical'' union all select ''BL'', ''Blue Cross/Blue Shield'' union all select ''CH'', ''Champus'' union all select ''CI'', ''Commercial Insurance Co.'' union all select ''DS'', ''Disability'' union all select ''FI'', ''Federal Employees Program'' union all select ''HM'', ''Health Maintenance Organization'' union all select ''LM'', ''Liability Medical'' union all select ''MA'', ''Medicare Part A'' union all select ''MB'', ''Medicare Part B'' union all select ''MC'', ''Medicaid'' union all select ''OF'', ''Other Federal Program'' union all select ''TV'', ''Title V'' union all select ''VA'', ''Veterans Affairs Plan'' union all select ''WC'', ''Workers Compensation Health Claim'' union all select ''ZZ'', ''Mutually Defined''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (85, 'Clearinghouses', 'select 1, ''Office Ally'' union all select 2, ''Availity'' union all select 3, ''Trizetto''');
INSERT INTO combo_boxes (combo_box_id, description, select_sql) VALUES (86, 'Allowed profiles', 'select allowed_profile_id, description from allowed_profiles where status = ''Active'' or status is null order by description');
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (19, 'Screen 19 options', 19);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (24, 'Screen 24 options', 24);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (25, 'Screen 25 options', 25);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (28, 'Screen 28 options', 28);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (30, 'Screen 30 options', 30);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (31, 'Screen 31 options', 31);
INSERT INTO dynamic_combos (dynamic_combo_id, description, screen_id) VALUES (32, 'Screen 32 options', 32);
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (1, 'Constitutional');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (2, 'Eyes');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (3, 'Ears, Nose, Mouth and Throat');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (4, 'Cardiovascular');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (5, 'Respiratory');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (6, 'Gastrointestinal');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (7, 'Genitourinary');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (8, 'Musculoskeletal');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (9, 'Integumentary');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (10, 'Neurological');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (11, 'Psychiatric');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (12, 'Endocrine');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (13, 'Hematologic/Lymphatic');
INSERT INTO exam_of_systems (exam_of_systems_id, description) VALUES (14, 'Allergic/Immunologic');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (1, 1, 'Head', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (2, 1, 'Neck', 'B', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (3, 1, 'Shoulder', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (4, 1, 'Upper Back', 'B', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (5, 1, 'Mid Back', 'B', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (6, 1, 'Low Back', 'B', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (7, 1, 'Chest', 'F', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (8, 1, 'Abdomen', 'F', 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (9, 1, 'Elbow', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (10, 1, 'Wrist/Hand', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (11, 1, 'Hip', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (12, 1, 'Knee', NULL, 'Active');
INSERT INTO image_areas (image_areas_id, image_id, description, body_side, status) VALUES (13, 1, 'Ankle/Foot', NULL, 'Active');
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (1, 1);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (2, 2);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (3, 3);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (4, 4);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (5, 5);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (6, 6);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (7, 7);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (8, 8);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (9, 9);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (10, 10);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (11, 11);
INSERT INTO kiosk_custom_questions (question_id, sequence_no) VALUES (12, 12);
INSERT INTO language (language_id, description) VALUES (1, 'English');
INSERT INTO language (language_id, description) VALUES (2, 'Spanish');
INSERT INTO language (language_id, description) VALUES (190, 'French');
INSERT INTO offices (office_id, name) VALUES (1, 'Main Office');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (1, 'Constitutional');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (2, 'Eyes');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (3, 'Ears, Nose, Mouth and Throat');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (4, 'Cardiovascular');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (5, 'Respiratory');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (6, 'Gastrointestinal');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (7, 'Genitourinary');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (8, 'Musculoskeletal');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (9, 'Integumentary');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (10, 'Neurological');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (11, 'Psychiatric');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (12, 'Endocrine');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (13, 'Hematologic/Lymphatic');
INSERT INTO review_of_systems (review_of_systems_id, description) VALUES (14, 'Allergic/Immunologic');
INSERT INTO screen_parts (screen_part_id, description) VALUES (1, 'Subjective');
INSERT INTO screen_parts (screen_part_id, description) VALUES (2, 'Objective');
INSERT INTO screen_parts (screen_part_id, description) VALUES (3, 'Assessment');
INSERT INTO screen_parts (screen_part_id, description) VALUES (4, 'Plan - Treatment Goals');
INSERT INTO screen_parts (screen_part_id, description) VALUES (5, 'Plan - Comments');
INSERT INTO screen_parts (screen_part_id, description) VALUES (6, 'Treatments');
INSERT INTO screen_parts (screen_part_id, description) VALUES (7, 'Narrative Opening');
INSERT INTO screen_parts (screen_part_id, description) VALUES (8, 'Narrative Ending');
INSERT INTO states (state, name) VALUES ('AL', 'Alabama');
INSERT INTO states (state, name) VALUES ('AK', 'Alaska');
INSERT INTO states (state, name) VALUES ('AZ', 'Arizona');
INSERT INTO states (state, name) VALUES ('AR', 'Arkansas');
INSERT INTO states (state, name) VALUES ('CA', 'California');
INSERT INTO states (state, name) VALUES ('CO', 'Colorado');
INSERT INTO states (state, name) VALUES ('CT', 'Connecticut');
INSERT INTO states (state, name) VALUES ('DE', 'Delaware');
INSERT INTO states (state, name) VALUES ('DC', 'District of Columbia');
INSERT INTO states (state, name) VALUES ('FL', 'Florida');
INSERT INTO states (state, name) VALUES ('GA', 'Georgia');
INSERT INTO states (state, name) VALUES ('HI', 'Hawaii');
INSERT INTO states (state, name) VALUES ('ID', 'Idaho');
INSERT INTO states (state, name) VALUES ('IL', 'Illinois');
INSERT INTO states (state, name) VALUES ('IN', 'Indiana');
INSERT INTO states (state, name) VALUES ('IA', 'Iowa');
INSERT INTO states (state, name) VALUES ('KS', 'Kansas');
INSERT INTO states (state, name) VALUES ('KY', 'Kentucky');
INSERT INTO states (state, name) VALUES ('LA', 'Louisiana');
INSERT INTO states (state, name) VALUES ('ME', 'Maine');
INSERT INTO states (state, name) VALUES ('MD', 'Maryland');
INSERT INTO states (state, name) VALUES ('MA', 'Massachusetts');
INSERT INTO states (state, name) VALUES ('MI', 'Michigan');
INSERT INTO states (state, name) VALUES ('MN', 'Minnesota');
INSERT INTO states (state, name) VALUES ('MS', 'Mississippi');
INSERT INTO states (state, name) VALUES ('MO', 'Missouri');
INSERT INTO states (state, name) VALUES ('MT', 'Montana');
INSERT INTO states (state, name) VALUES ('NE', 'Nebraska');
INSERT INTO states (state, name) VALUES ('NV', 'Nevada');
INSERT INTO states (state, name) VALUES ('NH', 'New Hampshire');
INSERT INTO states (state, name) VALUES ('NJ', 'New Jersey');
INSERT INTO states (state, name) VALUES ('NM', 'New Mexico');
INSERT INTO states (state, name) VALUES ('NY', 'New York');
INSERT INTO states (state, name) VALUES ('NC', 'North Carolina');
INSERT INTO states (state, name) VALUES ('ND', 'North Dakota');
INSERT INTO states (state, name) VALUES ('OH', 'Ohio');
INSERT INTO states (state, name) VALUES ('OK', 'Oklahoma');
INSERT INTO states (state, name) VALUES ('OR', 'Oregon');
INSERT INTO states (state, name) VALUES ('PA', 'Pennsylvania');
INSERT INTO states (state, name) VALUES ('RI', 'Rhode Island');
INSERT INTO states (state, name) VALUES ('SC', 'South Carolina');
INSERT INTO states (state, name) VALUES ('SD', 'South Dakota');
INSERT INTO states (state, name) VALUES ('TN', 'Tennessee');
INSERT INTO states (state, name) VALUES ('TX', 'Texas');
INSERT INTO states (state, name) VALUES ('UT', 'Utah');
INSERT INTO states (state, name) VALUES ('VT', 'Vermont');
INSERT INTO states (state, name) VALUES ('VA', 'Virginia');
INSERT INTO states (state, name) VALUES ('WA', 'Washington');
INSERT INTO states (state, name) VALUES ('WV', 'West Virginia');
INSERT INTO states (state, name) VALUES ('WI', 'Wisconsin');
INSERT INTO states (state, name) VALUES ('WY', 'Wyoming');
INSERT INTO system_settings (system_id, default_pen_color, default_highlighter_color) VALUES (1, 'Black', 'Yellow');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (19, 1, 19, 'Screen 19');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (24, 1, 24, 'Screen 24');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (25, 1, 25, 'Screen 25');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (28, 1, 28, 'Screen 28');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (30, 1, 30, 'Screen 30');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (31, 1, 31, 'Screen 31');
INSERT INTO workflow_items (wf_item_id, language_id, screen_id, name) VALUES (32, 1, 32, 'Screen 32');
