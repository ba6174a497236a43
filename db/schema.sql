-- The program's tables, in T-SQL as SQL Server accepts it. One CREATE TABLE per table.
-- Check boxes save a text value, so their columns are varchar.

CREATE TABLE patients (
    patient_id int IDENTITY(1,1) PRIMARY KEY,
    first_name varchar(50),
    last_name varchar(50),
    title varchar(20),
    sex char(1),
    birth_date datetime
)
GO

CREATE TABLE cases (
    case_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    description varchar(100),
    accident_date datetime
)
GO

CREATE TABLE visit_type (
    visit_type_id int PRIMARY KEY,
    description varchar(50)
)
GO

CREATE TABLE visits (
    visit_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int,
    visit_type_id int,
    visit_date datetime
)
GO

CREATE TABLE providers (
    provider_id int PRIMARY KEY,
    first_name varchar(50),
    last_name varchar(50)
)
GO

-- The lists of the swComboBox controls: for each ZComboBoxId, the query giving value and text.
CREATE TABLE combo_boxes (
    combo_box_id int NOT NULL PRIMARY KEY,
    query_text varchar(2000) NOT NULL
)
GO

CREATE TABLE system_settings (
    setting_id int PRIMARY KEY
)
GO

CREATE TABLE audit_trail (
    audit_id int IDENTITY(1,1) PRIMARY KEY,
    screen_id int,
    patient_id int,
    case_id int,
    visit_id int,
    original_value varchar(4000),
    new_value varchar(4000),
    table_name varchar(100),
    column_name varchar(100),
    audit_type char(1),
    audit_date datetime
)
GO

CREATE TABLE soap (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    -- SOAPAssessment
    assessment_status varchar(50),
    assessment_change varchar(50),
    assmnt_cervical varchar(50),
    assmnt_thoracic varchar(50),
    assmnt_lumbar varchar(50),
    assmnt_sacrum varchar(50),
    assmnt_pelvis varchar(50),
    assmnt_shoulder varchar(50),
    assmnt_elbow varchar(50),
    assmnt_wrist varchar(50),
    assmnt_knee varchar(50),
    assmnt_foot varchar(50),
    hot varchar(50),
    Cold varchar(50),
    accupuncture varchar(50),
    Massage varchar(50),
    Paraffin varchar(50),
    Swiss varchar(50),
    Tens_unit varchar(50),
    Ultrasound varchar(50),
    Diathermy varchar(50),
    Iontophoreses varchar(50),
    Myofacial varchar(50),
    Russian varchar(50),
    Spray varchar(50),
    Therapeutic varchar(50),
    Activities varchar(50),
    Electrical varchar(50),
    Joint varchar(50),
    Neuro varchar(50),
    Spinal varchar(50),
    Exercises varchar(50),
    Traction varchar(50),
    Wobble varchar(50),
    interferential varchar(50),
    ObjectivePlan varchar(50),
    Plan_Comments varchar(2000),
    -- SOAP and SOAPObjectiveOld
    Manipulation varchar(50),
    Tens varchar(50),
    Headache varchar(50),
    Jaw varchar(50),
    Neck varchar(50),
    Shoulder varchar(50),
    Arm varchar(50),
    Elbow varchar(50),
    Wrist varchar(50),
    Chest varchar(50),
    Midback varchar(50),
    LowBack varchar(50),
    Hips varchar(50),
    Buttocks varchar(50),
    Leg varchar(50),
    Knee varchar(50),
    Ankle varchar(50),
    Subjective_Comments varchar(2000),
    TendernessPVM varchar(50),
    TendernessPVMLeft varchar(50),
    TendernessPVMRight varchar(50),
    TendernessCervical varchar(50),
    TendernessThoracic varchar(50),
    TendernessLumbar varchar(50),
    TendernessOther varchar(50),
    TendernessOtherText varchar(100),
    IMTPVM varchar(50),
    IMTLeft varchar(50),
    IMTRight varchar(50),
    IMTCenter varchar(50),
    IMTCervical varchar(50),
    IMTThoracic varchar(50),
    IMTLumbar varchar(50),
    IMTOther varchar(50),
    IMTOtherText varchar(100),
    MFTPSuboccipitalis varchar(50),
    MFTPSuboccipitalisLeft varchar(50),
    MFTPSuboccipitalisRight varchar(50),
    MFTPSuboccipitalisCenter varchar(50),
    MFTPCervical varchar(50),
    MFTPThoracic varchar(50),
    MFTPOther varchar(50),
    MFTPOtherText varchar(100),
    SpasmPVM varchar(50),
    SpasmPVMLeft varchar(50),
    SpasmPVMRight varchar(50),
    SpasmPVMCenter varchar(50),
    SpasmCervical varchar(50),
    SpasmThoracic varchar(50),
    SpasmLumbar varchar(50),
    SpasmOther varchar(50),
    SpasmOtherText varchar(100),
    SwellingIncreased varchar(50),
    SwellingDecreased varchar(50),
    SwellingSame varchar(50),
    SwellingArea varchar(100),
    NoChange varchar(50),
    Exacerbation varchar(50),
    ExacerbationText varchar(2000),
    NewCondition varchar(50),
    NewConditionText varchar(2000),
    BecomingMoreActive varchar(50),
    Other varchar(50),
    OtherText varchar(2000)
)
GO

CREATE TABLE visits_large_text (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    mri_results text,
    function_limits_comments varchar(3000),
    function_prior_comments varchar(3000),
    duties_duress_comments varchar(3000),
    loss_enjoyment_comments varchar(3000)
)
GO

CREATE TABLE phys_exam_red_yellow_flags (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    red_over50 varchar(50),
    red_unremitting varchar(50),
    red_neurological varchar(50),
    red_steriods varchar(50),
    red_weight varchar(50),
    red_fever varchar(50),
    red_history varchar(50),
    red_trauma varchar(50),
    red_cauda varchar(50),
    red_other varchar(max),
    yellow_support varchar(50),
    yellow_shiftwork varchar(50),
    yellow_history varchar(50),
    yellow_claim varchar(50),
    yellow_beliefs varchar(50),
    yellow_moods varchar(50),
    yellow_sickness varchar(50),
    yellow_probwork varchar(50),
    yellow_jobsat varchar(50),
    yellow_heavywork varchar(50),
    yellow_social varchar(50),
    yellow_harmful varchar(50),
    yellow_other varchar(max),
    progression_location varchar(50),
    progression_change varchar(50),
    older_over40 varchar(50),
    onset_thunderclap varchar(50),
    onset_worst varchar(50),
    neurologic_dysarthria varchar(50),
    neurologic_hemisensory varchar(50),
    neurologic_diplopia varchar(50),
    neurologic_hemiparesis varchar(50),
    systemic_hiv varchar(50),
    systemic_weight varchar(50),
    systemic_malignancy varchar(50),
    systemic_meningismus varchar(50),
    systemic_fever varchar(50),
    risk_smoking varchar(50),
    risk_oral varchar(50),
    risk_aura varchar(50),
    risk_under45 varchar(50)
)
GO

-- SOAPObjective: its findings on soap, the subluxation and fixation areas and their listings,
-- the visit's chosen subluxations and fixations, the visit's screen history and its settings
ALTER TABLE soap ADD
    mftcerwnl varchar(50), imtcerwnl varchar(50), tencerwnl varchar(50), mftcerlev_det varchar(50), mftcersub_det varchar(50), mftcerscm_det varchar(50),
    mftcerscal_det varchar(50), mftcertrp_det varchar(50), imtcersub_det varchar(50), imtcerscm_det varchar(50), imtcerscal_det varchar(50), imtcertrpz_det varchar(50),
    Tencerspin_det varchar(50), tencerc1_det varchar(50), tencermas_det varchar(50), imtcerreg_det varchar(50), ten_cerv_reg_detail varchar(50), imtcerreg varchar(50),
    romcerpain varchar(50), romcer_status varchar(50), tencerc1 varchar(50), Tencerspin_7 varchar(50), Tencerspin_4 varchar(50), Tencerspin_6 varchar(50),
    Tencerspin_3 varchar(50), Tencerspin_2 varchar(50), Tencerspin_1 varchar(50), Tencerspin_5 varchar(50), swellcer_status varchar(50), mftcerlev varchar(50),
    mftcersub varchar(50), imtcersub varchar(50), mftcerscm varchar(50), mftcerscal varchar(50), mftcertrp varchar(50), imtcerscm varchar(50),
    imtcerscal varchar(50), imtcertrpz varchar(50), tencermas varchar(50), tencerreg varchar(50), mftthownl varchar(50), imtthownl varchar(50),
    tenthownl varchar(50), mftthorom_det varchar(50), mfttholev_det varchar(50), mftthotra_det varchar(50), mftthoera_det varchar(50), Imtthorom_det varchar(50),
    Imttholev_det varchar(50), Imtthotra_det varchar(50), Imtthoera_det varchar(50), imtthoreg_det varchar(50), Tenthospin_det varchar(50), tenthocovj_det varchar(50),
    tenthocosj_det varchar(50), tenthoreg_det varchar(50), imtthoreg varchar(50), tenthoreg varchar(50), romthopain varchar(50), romtho_status varchar(50),
    mftthorom varchar(50), mfttholev varchar(50), mftthotra varchar(50), mftthoera varchar(50), Imtthorom varchar(50), Tenthospin_10 varchar(50),
    Tenthospin_12 varchar(50), Tenthospin_9 varchar(50), Tenthospin_8 varchar(50), Tenthospin_7 varchar(50), Tenthospin_11 varchar(50), Tenthospin_4 varchar(50),
    Tenthospin_6 varchar(50), Tenthospin_3 varchar(50), Tenthospin_2 varchar(50), Tenthospin_1 varchar(50), Tenthospin_5 varchar(50), swellthor_status varchar(50),
    Imttholev varchar(50), Imtthotra varchar(50), Imtthoera varchar(50), tenthocovj varchar(50), tenthocosj varchar(50), mftlumwnl varchar(50),
    imtlumwnl varchar(50), tenlumwnl varchar(50), mftlumlon_det varchar(50), mftlumill_det varchar(50), mftlumqua_det varchar(50), mftlumerec_det varchar(50),
    imtlumill_det varchar(50), imtlumqua_det varchar(50), imtlumerec_det varchar(50), imtlumreg_det varchar(50), tenlumsp_det varchar(50), tenlumqua_det varchar(50),
    tenlumerec_det varchar(50), tenlumreg_det varchar(50), tenlumreg varchar(50), imtlumreg varchar(50), romlumpain varchar(50), romlum_status varchar(50),
    mftlumerec varchar(50), mftlumill varchar(50), imtlumill varchar(50), swelllum_status varchar(50), tenlumspl4 varchar(50), tenlumsps1 varchar(50),
    tenlumspl3 varchar(50), tenlumspl2 varchar(50), tenlumspl1 varchar(50), tenlumspl5 varchar(50), mftlumlon varchar(50), mftlumqua varchar(50),
    imtlumqua varchar(50), imtlumerec varchar(50), tenlumqua varchar(50), tenlumerec varchar(50), mftsacwnl varchar(50), imtsacwnl varchar(50),
    tensacwnl varchar(50), mftsactuberous_det varchar(50), mftsactuberous varchar(50), mftsacper_det varchar(50), mftsacglu_det varchar(50), imtsactuberous_det varchar(50),
    imtsacper_det varchar(50), imtsacglu_det varchar(50), tensactuberous_det varchar(50), tensaccoc_det varchar(50), tensacill_det varchar(50), tensactub_det varchar(50),
    romsacpain varchar(50), romsac_status varchar(50), mftsacper varchar(50), mftsacglu varchar(50), tensactuberous varchar(50), tensaccoc varchar(50),
    swellsac_status varchar(50), imtsactuberous varchar(50), imtsacper varchar(50), imtsacglu varchar(50), tensacill varchar(50), tensactub varchar(50),
    mftpelwnl varchar(50), imtpelwnl varchar(50), tenpelwnl varchar(50), mftpelill_det varchar(50), mftpelglu_det varchar(50), imtpelill_det varchar(50),
    imtpelglu_det varchar(50), tenpelill_det varchar(50), tenpelsac_det varchar(50), rompelpain varchar(50), rompel_status varchar(50), mftpelill varchar(50),
    mftpelglu varchar(50), tenpelill varchar(50), swellpel_status varchar(50), imtpelill varchar(50), imtpelglu varchar(50), tenpelsac varchar(50),
    mfthipwnl_r varchar(50), mfthipwnl_l varchar(50), imthipwnl_r varchar(50), imthipwnl_l varchar(50), tenhipwnl_r varchar(50), tenhipwnl_l varchar(50),
    imthipadd_det varchar(50), imthipadd varchar(50), imthipquad_det varchar(50), imthipquad varchar(50), mfthiplata_det varchar(50), mfthiplata varchar(50),
    tenhipcrest_det varchar(50), tenhipcrest varchar(50), mfthippir_det varchar(50), mfthipglu_det varchar(50), imthiptib_det varchar(50), imthipglu_det varchar(50),
    imthipham_det varchar(50), tenhiptib_det varchar(50), tenhiptro_det varchar(50), tenhippsoas_det varchar(50), tenhiping_det varchar(50), romhippain varchar(50),
    romhip_status varchar(50), mfthippir varchar(50), mfthipglu varchar(50), tenhiptib varchar(50), tenhiptro varchar(50), swellhip_status varchar(50),
    imthiptib varchar(50), imthipglu varchar(50), imthipham varchar(50), tenhippsoas varchar(50), tenhiping varchar(50), tenshownl_r varchar(50),
    tenshownl_l varchar(50), tenshobig_det varchar(50), tenshobur_det varchar(50), tenshocor_det varchar(50), tenshoacr_det varchar(50), tenshobic_det varchar(50),
    tenshoacj_det varchar(50), tenshodel_det varchar(50), tenshoinf_det varchar(50), tenshoacr varchar(50), tenshosup_det varchar(50), tenshotrm varchar(50),
    tenshotrm_det varchar(50), tenshoter_det varchar(50), tenshobig varchar(50), romshopain varchar(50), tenshodel varchar(50), romsho_status varchar(50),
    tenshoacj varchar(50), tenshobic varchar(50), swellsho_status varchar(50), tenshoinf varchar(50), tenshosup varchar(50), tenshoter varchar(50),
    tenshocor varchar(50), tenshobur varchar(50), imtshownl_r varchar(50), imtshownl_l varchar(50), imtshopmi_det varchar(50), imtshopma_det varchar(50),
    imtshotri_det varchar(50), imtshobic_det varchar(50), imtshosub_det varchar(50), imtshodel_det varchar(50), imtshoinf_det varchar(50), imtshotri varchar(50),
    imtshosup_det varchar(50), imtshotrm varchar(50), imtshotrm_det varchar(50), imtshoter_det varchar(50), imtshodel varchar(50), imtshosub varchar(50),
    imtshobic varchar(50), imtshoinf varchar(50), imtshosup varchar(50), imtshoter varchar(50), imtshopma varchar(50), imtshopmi varchar(50),
    mftshownl_r varchar(50), mftshownl_l varchar(50), mftshopmi_det varchar(50), mftshopma_det varchar(50), mftshotri_det varchar(50), mftshobic_det varchar(50),
    mftshosub_det varchar(50), mftshodel_det varchar(50), mftshoinf_det varchar(50), mftshotri varchar(50), mftshosup_det varchar(50), mftshotrm varchar(50),
    mftshotrm_det varchar(50), mftshoter_det varchar(50), mftshodel varchar(50), mftshosub varchar(50), mftshobic varchar(50), mftshoinf varchar(50),
    mftshosup varchar(50), mftshoter varchar(50), mftshopma varchar(50), mftshopmi varchar(50), mftelbwnl_r varchar(50), mftelbwnl_l varchar(50),
    imtelbwnl_r varchar(50), imtelbwnl_l varchar(50), tenelbwnl_r varchar(50), tenelbwnl_l varchar(50), mftelbflxm_det varchar(50), mftelbextm_det varchar(50),
    mftelbflxm varchar(50), mftelbextm varchar(50), imtelbflxm_det varchar(50), imtelbextm_det varchar(50), tenelbulnh_det varchar(50), tenelbradh_det varchar(50),
    tenelbtrite_det varchar(50), tenelbolec_det varchar(50), romelbpain varchar(50), romelb_status varchar(50), swellelb_status varchar(50), imtelbflxm varchar(50),
    imtelbextm varchar(50), tenelbulnh varchar(50), tenelbradh varchar(50), tenelbtrite varchar(50), tenelbolec varchar(50), tenwriwnl_r varchar(50),
    tenwriwnl_l varchar(50), tenwriint_phal_Rdet varchar(50), tenwriint_phal_Ldet varchar(50), tenwrimet_prox_Rdet varchar(50), tenwrimet_prox_Ldet varchar(50), tenwrimet_distal_Rdet varchar(50),
    tenwrimet_distal_Ldet varchar(50), tenwrilat_det varchar(50), tenwrimed_det varchar(50), tenwripos_det varchar(50), tenwriant_det varchar(50), tenwrisca_det varchar(50),
    tenwrimet_prox_R5 varchar(50), tenwrimet_prox_R4 varchar(50), tenwrimet_prox_R3 varchar(50), tenwrimet_prox_R2 varchar(50), tenwrimet_prox_R1 varchar(50), tenwriint_phal_R5 varchar(50),
    tenwriint_phal_R4 varchar(50), tenwriint_phal_R3 varchar(50), tenwriint_phal_R2 varchar(50), tenwriint_phal_R1 varchar(50), tenwrimet_distal_R5 varchar(50), tenwrimet_distal_R4 varchar(50),
    tenwrimet_distal_R3 varchar(50), tenwrimet_distal_R2 varchar(50), tenwrimet_distal_R1 varchar(50), tenwrimet_prox_L5 varchar(50), tenwrimet_prox_L4 varchar(50), tenwrimet_prox_L3 varchar(50),
    tenwrimet_prox_L2 varchar(50), tenwrimet_prox_L1 varchar(50), tenwriint_phal_L5 varchar(50), tenwriint_phal_L4 varchar(50), tenwriint_phal_L3 varchar(50), tenwriint_phal_L2 varchar(50),
    tenwriint_phal_L1 varchar(50), tenwrimet_distal_L5 varchar(50), tenwrimet_distal_L4 varchar(50), tenwrimet_distal_L3 varchar(50), tenwrimet_distal_L2 varchar(50), tenwrimet_distal_L1 varchar(50),
    tenwrilat varchar(50), tenwrimed varchar(50), tenwripos varchar(50), tenwriant varchar(50), tenwrisca varchar(50), tenwrinav_det varchar(50),
    tenwrisnu_det varchar(50), romwripain varchar(50), romwri_status varchar(50), swellwri_status varchar(50), tenwrinav varchar(50), tenwrisnu varchar(50),
    tenknewnl_r varchar(50), tenknewnl_l varchar(50), tenknefib_det varchar(50), tenkneinf_det varchar(50), tenknepop_det varchar(50), tenknetibt_det varchar(50),
    tenknetibf_det varchar(50), romknepain varchar(50), romkne_status varchar(50), swellkne_status varchar(50), tenknefib varchar(50), tenkneinf varchar(50),
    tenknepop varchar(50), tenknetibt varchar(50), tenknetibf varchar(50), tenfoownl_r varchar(50), tenfoownl_l varchar(50), navicular_r varchar(50),
    navicular_l varchar(50), cuniforms_r_det varchar(50), cuniforms_l_det varchar(50), digits_r_det varchar(50), digits_l_det varchar(50), achilles_r varchar(50),
    plantar_r varchar(50), talus_r varchar(50), cuboid_r varchar(50), calcaneous_r varchar(50), malleolus_r varchar(50), achilles_l varchar(50),
    plantar_l varchar(50), talus_l varchar(50), cuboid_l varchar(50), calcaneous_l varchar(50), malleolus_l varchar(50), cuniforms_3_r varchar(50),
    cuniforms_2_r varchar(50), cuniforms_1_r varchar(50), cuniforms_3_l varchar(50), cuniforms_2_l varchar(50), cuniforms_1_l varchar(50), digits_5_r varchar(50),
    digits_4_r varchar(50), digits_3_r varchar(50), digits_2_r varchar(50), digits_1_r varchar(50), digits_5_l varchar(50), digits_4_l varchar(50),
    digits_3_l varchar(50), digits_2_l varchar(50), digits_1_l varchar(50), romfootpain varchar(50), romfoot_status varchar(50), swellfoot_status varchar(50),
    swellcerar varchar(2000), swellthorar varchar(2000), swelllumar varchar(2000), swellsacar varchar(2000), swellpelar varchar(2000), swellhipar varchar(2000),
    swellshoar varchar(2000), swellelbar varchar(2000), swellwriar varchar(2000), swellknear varchar(2000), swellfoot varchar(2000), sublux_notes varchar(2000),
    fixation_notes varchar(2000)
GO

CREATE TABLE subluxation_areas (
    subluxation_area_id int PRIMARY KEY,
    area varchar(50),
    default_desc varchar(255),
    status varchar(20),
    seq_no int
)
GO

CREATE TABLE subluxation_listings (
    subluxation_listing_id int PRIMARY KEY,
    listing varchar(50)
)
GO

CREATE TABLE subluxation_area_listings (
    subluxation_area_id int NOT NULL,
    subluxation_listing_id int NOT NULL,
    seq_no int
)
GO

CREATE TABLE phys_exam_subluxation (
    phys_exam_subluxation_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    subluxation_area_id int NOT NULL,
    description varchar(255),
    row_version int,
    prior_subluxation char(1)
)
GO

CREATE TABLE phys_exam_fixation (
    phys_exam_fixation_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    fixation_area_id int NOT NULL,
    description varchar(255),
    row_version int,
    prior_fixation char(1)
)
GO

CREATE TABLE visit_screen_info (
    patient_id int,
    case_id int,
    visit_id int NOT NULL,
    screen_id int NOT NULL
)
GO

ALTER TABLE system_settings ADD expand_notes_text char(1), sublux_show_selected_first char(1), use_joint_dysfunction char(1),
    start_sublux_on_soap char(1), enable_prior_subluxation char(1), enable_prior_fixation char(1), one_click_combo_dropped char(1)
GO

-- WorkRestrictions / PatientWorkRestrictionEdit: a patient's work restrictions per case, the
-- diagnoses each one prints, and the visit's diagnoses they are picked from
CREATE TABLE patient_work_restriction (
    restriction_id int PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int NOT NULL,
    provider_id int,
    treatment_dt datetime,
    report_dt datetime,
    action_office_visit varchar(1),
    action_manipulation varchar(1),
    action_physical_therapy varchar(1),
    action_xray varchar(1),
    action_exam varchar(1),
    action_other varchar(255),
    comment varchar(500),
    restriction_level varchar(1),
    lifting varchar(50),
    standing varchar(50),
    sitting varchar(50),
    driving varchar(50),
    restriction_1_dt datetime,
    restriction_2_dt datetime,
    restriction_3_dt datetime,
    restriction_end_dt datetime,
    motion_carrying varchar(1),
    motion_kneeling varchar(1),
    motion_pulling varchar(1),
    motion_pushing varchar(1),
    motion_stooping varchar(1),
    motion_twisting varchar(1),
    motion_overhead_reaching varchar(1),
    motion_climbing varchar(1),
    motion_squatting varchar(1),
    motion_bending varchar(1),
    hand_left varchar(1),
    hand_right varchar(1),
    hand_rotation varchar(1),
    hand_push varchar(1),
    hand_manipulation varchar(1),
    hand_keyboard varchar(1),
    hand_grasp varchar(1),
    restriction_other varchar(500)
)
GO

CREATE TABLE patient_work_restriction_diagnosis (
    patient_work_restriction_diagnosis_id int PRIMARY KEY,
    restriction_id int NOT NULL,
    diagnostic_id int NOT NULL,
    include_in_report varchar(1)
)
GO

CREATE TABLE diagnostic_codes (
    diagnostic_id int PRIMARY KEY,
    code varchar(20),
    description varchar(255),
    category varchar(50),
    snomed_ct_id varchar(20)
)
GO

CREATE TABLE phys_exam_diagnosis (
    phys_exam_diagnosis_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    diagnostic_id int NOT NULL,
    sequence_no int,
    snomed_ct_id varchar(20),
    onset_dt datetime,
    changed_dt datetime,
    prior_snomed_ct_id varchar(20)
)
GO

-- SOAPSubjective and PriorVisits: the Subjective and New Condition tabs' columns on soap (beside the
-- body areas SOAP uses), pain levels of the areas that are worse, the patient's complaints per visit
-- (written by the complaints builder, rated on the Subjective screen), the case types PriorVisits lists
-- cases by, and the setting that forces the complaints layout.
ALTER TABLE soap ADD Foot varchar(50), overall_pain varchar(10), overall_health varchar(10),
    onset datetime, nc_last datetime, palliative varchar(500), provocative varchar(500),
    quality_sharp varchar(50), quality_dull varchar(50), quality_stabbing varchar(50),
    quality_other varchar(50), quality_other_loc varchar(500), sight varchar(500), radiating varchar(50),
    radiating_where varchar(50), severity varchar(50), timing varchar(50), timing_other varchar(500),
    notablesymp varchar(500)
GO

CREATE TABLE phys_exam_additional_details (
    visit_id int NOT NULL,
    table_name varchar(100) NOT NULL,
    column_name varchar(100) NOT NULL,
    label_shown varchar(100),
    pain_level varchar(10),
    PRIMARY KEY (visit_id, table_name, column_name)
)
GO

CREATE TABLE image_areas (
    image_area_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE patient_complaints (
    complaint_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int,
    visit_id int NOT NULL,
    image_area_id int,
    complaint_text varchar(4000),
    feeling_today varchar(10),
    pain_level varchar(10),
    assessment_today varchar(50)
)
GO

ALTER TABLE cases ADD case_type_id int, ext_case_type_id int, case_description varchar(100)
GO

CREATE TABLE case_type (
    case_type_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE external_case_type (
    ext_case_type_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE external_case_type_map (
    external_case_type_id int NOT NULL,
    case_type_id int NOT NULL
)
GO

ALTER TABLE system_settings ADD version2_only char(1)
GO

-- CustomSOAP: the phrase buttons set up for each custom screen, the phrases chosen for a visit,
-- and the visit-change log written when they change.
CREATE TABLE custom_screens (
    screen_id int NOT NULL,
    button_id int NOT NULL,
    button_text varchar(100),
    button_phrase varchar(5000),
    button_color int,
    category varchar(50),
    button_color_name varchar(50),
    allow_phrase_edit char(1),
    PRIMARY KEY (screen_id, button_id)
)
GO

CREATE TABLE phys_exam_custom (
    visit_id int NOT NULL,
    screen_id int NOT NULL,
    button_id int NOT NULL,
    phrase varchar(5000),
    row_version int,
    category varchar(50),
    PRIMARY KEY (visit_id, screen_id, button_id)
)
GO

CREATE TABLE visit_changes (
    change_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int,
    table_name varchar(100),
    key_value varchar(100),
    new_value varchar(5000),
    old_value varchar(5000),
    change_date datetime
)
GO

-- FunctionLimits and FunctionPrior: the tree of functional levels, sub-levels and items, and the
-- items ticked for a visit
CREATE TABLE functional_levels (
    functional_level_id int IDENTITY(1,1) PRIMARY KEY,
    description varchar(200),
    sequence_no int,
    status varchar(20)
)
GO

CREATE TABLE functional_sub_levels (
    functional_sub_level_id int IDENTITY(1,1) PRIMARY KEY,
    functional_level_id int NOT NULL,
    description varchar(200),
    sequence_no int,
    status varchar(20)
)
GO

CREATE TABLE functional_items (
    functional_item_id int IDENTITY(1,1) PRIMARY KEY,
    functional_level_id int NOT NULL,
    functional_sub_level_id int NOT NULL,
    description varchar(200),
    sequence_no int,
    status varchar(20)
)
GO

CREATE TABLE phys_exam_function_limits (
    visit_id int NOT NULL,
    functional_item_id int NOT NULL,
    row_version int,
    create_dt datetime,
    PRIMARY KEY (visit_id, functional_item_id)
)
GO

CREATE TABLE phys_exam_function_prior (
    visit_id int NOT NULL,
    functional_item_id int NOT NULL,
    row_version int,
    create_dt datetime,
    PRIMARY KEY (visit_id, functional_item_id)
)
GO

-- DutiesDuress and LossEnjoyment: levels of type 1 (duties under duress) and 2 (loss of
-- enjoyment); a level's id is its duress_loss_item_id, which its items name as
-- duress_loss_level_id. Item texts hold %1..%3 for the values the user fills in per visit.
CREATE TABLE duress_loss_levels (
    duress_loss_item_id int IDENTITY(1,1) PRIMARY KEY,
    duress_loss_type_id int NOT NULL,
    description varchar(200),
    sequence_no int,
    status varchar(20)
)
GO

CREATE TABLE duress_loss_items (
    duress_loss_item_id int IDENTITY(1,1) PRIMARY KEY,
    duress_loss_level_id int NOT NULL,
    description varchar(200),
    sequence_no int,
    status varchar(20)
)
GO

CREATE TABLE phys_exam_duties_duress (
    visit_id int NOT NULL,
    duress_loss_item_id int NOT NULL,
    row_version int,
    create_dt datetime,
    variable1 varchar(100),
    variable2 varchar(100),
    variable3 varchar(100),
    PRIMARY KEY (visit_id, duress_loss_item_id)
)
GO

CREATE TABLE phys_exam_loss_enjoyment (
    visit_id int NOT NULL,
    duress_loss_item_id int NOT NULL,
    row_version int,
    create_dt datetime,
    variable1 varchar(100),
    variable2 varchar(100),
    variable3 varchar(100),
    PRIMARY KEY (visit_id, duress_loss_item_id)
)
GO

-- SOAPTreatment: the visit's treatment row (notes, providers, pictures' ink, log times), the treatments
-- given per area, the exercise log, and their lookups (treatment areas, treatments, exercises).
CREATE TABLE phys_exam_daily_treatments (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    notes varchar(5000),
    notes_image text,
    notes_image2 text,
    treating_provider_id int,
    treating_provider2_id int,
    treating_provider2_sign_date datetime,
    tolerated varchar(50),
    log_duration varchar(10),
    log_start_time varchar(10),
    log_end_time varchar(10),
    log_notes varchar(2000),
    doctor_notes varchar(5000)
)
GO

CREATE TABLE phys_exam_daily_treatments_detail (
    daily_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    area varchar(100),
    area_location varchar(50),
    treatment_details varchar(1000),
    treatment_id int,
    row_version int
)
GO

CREATE TABLE phys_exam_daily_treatments_log (
    daily_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    treatment_area_id int,
    exercise_id int,
    area_location varchar(20),
    set1_reps varchar(10),
    set1_no varchar(10),
    set2_reps varchar(10),
    set2_no varchar(10),
    set3_reps varchar(10),
    set3_no varchar(10),
    comments varchar(1000),
    row_version int,
    create_dt datetime
)
GO

-- treatment_area_cat_id: 1 spine, 2 extremities, 3 other; major_group names the row's colour style.
CREATE TABLE treatment_area (
    treatment_area_id int PRIMARY KEY,
    area varchar(50),
    major_group varchar(50),
    treatment_area_cat_id int,
    status varchar(10),
    seq_no int,
    seq_no_activity int
)
GO

-- treatment_cat_id: 1 adjustments, 2 adjunctive therapy, 3 rehab. treatment_detail is the details
-- template (##number## and ^^label^choice^…^^ tags are filled in); auto_treatment_detail 'Y' fills it on choosing.
CREATE TABLE treatments (
    treatment_id int PRIMARY KEY,
    description varchar(100),
    treatment_detail varchar(1000),
    auto_treatment_detail char(1),
    treatment_cat_id int,
    status varchar(10),
    sequence_no int
)
GO

CREATE TABLE exercises (
    exercise_id int PRIMARY KEY,
    description varchar(100),
    status varchar(10)
)
GO

CREATE TABLE exercises_area_mapping (
    treatment_area_id int NOT NULL,
    exercise_id int NOT NULL,
    sequence_no int,
    PRIMARY KEY (treatment_area_id, exercise_id)
)
GO

ALTER TABLE system_settings ADD adjustment_treatment_id int, adjunctive_treatment_id int, rehab_treatment_id int,
    enable_treatment_delete_all char(1), treatment_area_no_spill char(1), show_listings_only char(1),
    only_highlight_sublux char(1), treatment_row_move char(1), treatment_sort_order varchar(10), todays_treatments_on_top char(1),
    dual_treatment_areas char(1), dual_treat_spine_break_at int, dual_treat_extrem_break_at int, dual_treat_other_break_at int,
    treatment_area_expanded char(1), enable_listings_on_treatment char(1), auto_highlight_sublux char(1), default_treatment_image_lat char(1),
    hide_treatment_image_ap char(1), hide_treatment_image_lat char(1), default_pen_color varchar(30), default_highlighter varchar(30), default_pen_width int
GO

-- QualityMeasures: the visit's quality-measure answers, the lists its combo boxes show (by combo
-- box id), the visit's vitals and smoking history it shows, and the patient's referrals with the
-- report received back for each.
CREATE TABLE phys_exam_quality_measures (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    snomed_visit_type_id bigint,
    blood_pressure_exclusion varchar(50),
    tobacco_intervention_code varchar(50),
    tobacco_exception_code varchar(50),
    snomed_ct_id bigint,
    smoker_recode varchar(50),
    bmi_action_code varchar(50),
    bmi_exception_code varchar(50),
    fall_assessment_today varchar(50),
    fall_exception_code varchar(50),
    bed_bound_start_dt datetime,
    bed_bound_end_dt datetime,
    pneumonia_code varchar(50),
    influenza_code varchar(50),
    influenza_exclusion_code varchar(50),
    imaging_study_code varchar(50),
    documented_medications varchar(50),
    med_exception_code varchar(50),
    foot_exam_visual varchar(50),
    foot_exam_sensory varchar(50),
    foot_exam_pulse varchar(50),
    foot_exam_exception_code varchar(50),
    child_dtap varchar(50),
    child_ipv varchar(50),
    child_mmr varchar(50),
    child_hib varchar(50),
    child_hepb varchar(50),
    child_vzv varchar(50),
    child_pcv varchar(50),
    child_hepa varchar(50),
    child_rv varchar(50),
    child_flu varchar(50),
    child_mumps varchar(50),
    child_rubella varchar(50),
    child_measles varchar(50)
)
GO

CREATE TABLE quality_measure_codes (
    combo_box_id int NOT NULL,
    code varchar(50) NOT NULL,
    description varchar(200),
    seq_no int,
    PRIMARY KEY (combo_box_id, code)
)
GO

CREATE TABLE smoking_status (
    smoking_status_id int PRIMARY KEY,
    description varchar(100),
    snomed_ct_id bigint
)
GO

-- Height in inches, weight in pounds.
CREATE TABLE phys_exam_vitals (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    bp_systolic int,
    bp_diastolic int,
    height_inches decimal(5,1),
    weight_lbs decimal(5,1),
    smoking_status_id int,
    packs_per_day decimal(4,1),
    smoking_year_start int,
    smoking_year_end int
)
GO

CREATE TABLE patient_referrals (
    referral_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int,
    visit_id int,
    referral_date datetime NOT NULL,
    referred_to varchar(100),
    reason varchar(200),
    comm_received_code varchar(50),
    received_dt datetime
)
GO

-- SOAPPlan2 (Plan): the visit's plan (soap2), its treatments and detailed goals, what it lists
-- (treatments with their default frequency and purpose, their categories, predefined plans, goal
-- options) and its settings. Treatments, treatment areas, diagnoses and functional limitations are
-- the tables above.
ALTER TABLE system_settings ADD plan_sort_order varchar(10), enable_plan_counter char(1), hide_ink_edit_fields char(1)
GO

ALTER TABLE treatments ADD freq_count varchar(20), freq_time varchar(20), freq_duration varchar(20), purpose varchar(255), auto_purpose char(1)
GO

-- No patient_id or case_id: the plan counter joins it with visits and names those unqualified.
CREATE TABLE soap2 (
    visit_id int PRIMARY KEY,
    ObjectivePlan varchar(50),
    Plan_number_of_visits smallint,
    plan_start_dt datetime,
    Plan_Comments varchar(2000),
    Plan_goals varchar(2000),
    short_term_goal_duration int,
    short_term_goal_period varchar(20),
    long_term_goal_duration int,
    long_term_goal_period varchar(20),
    detail_goals_comment varchar(2000)
)
GO

CREATE TABLE treatment_categories (
    treatment_cat_id int PRIMARY KEY,
    description varchar(50)
)
GO

CREATE TABLE plans (
    plan_id int IDENTITY(1,1) PRIMARY KEY,
    description varchar(100),
    status varchar(10),
    sequence_no int,
    plan_comments varchar(2000),
    plan_goals varchar(2000)
)
GO

CREATE TABLE plan_treatments (
    plan_treatment_id int IDENTITY(1,1) PRIMARY KEY,
    plan_id int NOT NULL,
    treatment_id int NOT NULL,
    freq_count varchar(20),
    freq varchar(50),
    freq_time varchar(20),
    freq_duration varchar(20),
    freq_duration_span varchar(20),
    diagnostic_id int,
    purpose varchar(255),
    plan_order int
)
GO

CREATE TABLE phys_exam_treatments (
    phys_exam_treatment_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    treatment_id int NOT NULL,
    freq_count varchar(20),
    freq varchar(50),
    freq_time varchar(20),
    freq_duration varchar(20),
    freq_duration_span varchar(20),
    diagnostic_id int,
    purpose varchar(255),
    plan_order int,
    row_version int
)
GO

-- option_type_id: 1 action, 2 description, 3 amount qualifier
CREATE TABLE goal_options (
    option_id int IDENTITY(1,1) PRIMARY KEY,
    option_type_id int NOT NULL,
    description varchar(100),
    status varchar(10)
)
GO

-- The Detailed Goals grid: one row per goal line; the *_id columns keep the goal option (or
-- treatment area) chosen, NULL when the text was written with "Other".
CREATE TABLE phys_exam_plan_goals (
    goal_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    sequence_no int,
    term varchar(20),
    action_id int,
    action varchar(255),
    body_part_id int,
    body_part varchar(255),
    description_id int,
    description varchar(255),
    amount varchar(50),
    amount_qualifier_id int,
    amount_qualifier varchar(255),
    status varchar(20),
    status_dt datetime,
    row_version int
)
GO
