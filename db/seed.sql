-- Rows the screens start from: one patient with one case and two visits.

INSERT INTO patients (first_name, last_name, title, sex, birth_date) VALUES ('Jane', 'Doe', 'Ms.', 'F', '1980-03-15')

INSERT INTO cases (patient_id, description, accident_date) VALUES (1, 'Auto accident', '2026-01-02')

INSERT INTO visit_type (visit_type_id, description) VALUES (1, 'Initial Exam')
INSERT INTO visit_type (visit_type_id, description) VALUES (2, 'Daily Visit')

INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 1, '2026-01-05 09:00:00')
INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 2, '2026-01-08 10:30:00')

INSERT INTO providers (provider_id, first_name, last_name) VALUES (1, 'John', 'Smith')
INSERT INTO providers (provider_id, first_name, last_name) VALUES (2, 'Mary', 'Jones')

INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (5, 'select provider_id, last_name + '', '' + first_name from providers order by last_name, first_name')

INSERT INTO system_settings (setting_id) VALUES (1)

INSERT INTO soap (visit_id, patient_id, case_id, hot, Massage, Ultrasound, Plan_Comments)
VALUES (1, 1, 1, 'Y', 'Y', 'Y', 'Three visits a week for four weeks.')

INSERT INTO visits_large_text (visit_id, patient_id, case_id, mri_results)
VALUES (1, 1, 1, 'MRI of the lumbar spine: mild disc bulge at L4-L5, no nerve root compression.')

INSERT INTO phys_exam_red_yellow_flags (visit_id, patient_id, case_id, red_trauma, yellow_moods)
VALUES (1, 1, 1, 'Y', 'Y')
GO

-- SOAP and SOAPObjectiveOld: the visit's Subjective, Objective and Assessment values
UPDATE soap SET Neck = 'Better', LowBack = 'Worse', Headache = 'Same', Subjective_Comments = 'Less neck stiffness since the last visit.',
    TendernessPVM = 'Y', TendernessPVMLeft = 'Y', TendernessLumbar = 'Y', IMTCervical = 'Y', MFTPSuboccipitalis = 'Y',
    SpasmLumbar = 'Y', SwellingDecreased = 'Y', SwellingArea = 'Right knee', Exacerbation = 'Y', ExacerbationText = 'Lifting boxes at work.'
WHERE visit_id = 1
GO

-- SOAPObjective: the spine's areas and their listings, visit 1's findings, subluxations
-- (C5 now, L5 a prior one) and fixation, and notes boxes that grow on focus
INSERT INTO subluxation_areas (subluxation_area_id, area, default_desc, status, seq_no) VALUES
    (1, 'Occiput', 'Upper cervical', 'Active', 1), (2, 'C1', 'Upper cervical', 'Active', 2), (3, 'C2', 'Upper cervical', 'Active', 3),
    (4, 'C3', NULL, 'Active', 4), (5, 'C4', NULL, 'Active', 5), (6, 'C5', NULL, 'Active', 6), (7, 'C6', NULL, 'Active', 7), (8, 'C7', NULL, 'Active', 8),
    (9, 'T1', NULL, 'Active', 9), (10, 'T2', NULL, 'Active', 10), (11, 'T3', NULL, 'Active', 11), (12, 'T4', NULL, 'Active', 12),
    (13, 'T5', NULL, 'Active', 13), (14, 'T6', NULL, 'Active', 14), (15, 'T7', NULL, 'Active', 15), (16, 'T8', NULL, 'Active', 16),
    (17, 'T9', NULL, 'Active', 17), (18, 'T10', NULL, 'Active', 18), (19, 'T11', NULL, 'Active', 19), (20, 'T12', NULL, 'Active', 20),
    (21, 'L1', NULL, 'Active', 21), (22, 'L2', NULL, 'Active', 22), (23, 'L3', NULL, 'Active', 23), (24, 'L4', NULL, 'Active', 24),
    (25, 'L5', NULL, 'Active', 25), (26, 'Sacrum', NULL, 'Active', 26), (27, 'Left Ilium', 'Sacroiliac', 'Active', 27),
    (28, 'Right Ilium', 'Sacroiliac', 'Active', 28), (29, 'Coccyx', NULL, 'Inactive', 29)

INSERT INTO subluxation_listings (subluxation_listing_id, listing) VALUES
    (1, 'PR'), (2, 'PL'), (3, 'PRS'), (4, 'PLS'), (5, 'PRI'), (6, 'PLI'), (7, 'AS'), (8, 'PI'), (9, 'EX'), (10, 'IN')

INSERT INTO subluxation_area_listings (subluxation_area_id, subluxation_listing_id, seq_no)
SELECT a.subluxation_area_id, b.subluxation_listing_id, b.subluxation_listing_id FROM subluxation_areas a, subluxation_listings b
WHERE (a.subluxation_area_id BETWEEN 2 AND 26 AND b.subluxation_listing_id <= 6) OR (a.subluxation_area_id IN (1, 27, 28) AND b.subluxation_listing_id >= 7)

INSERT INTO phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version) VALUES (1, 6, 'PRS', 1)
INSERT INTO phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version, prior_subluxation) VALUES (1, 25, 'PL', 1, 'Y')
INSERT INTO phys_exam_fixation (visit_id, fixation_area_id, description, row_version) VALUES (1, 12, 'PR', 1)

UPDATE soap SET tencerc1 = 'Right', tencerc1_det = 'Grade 2', Tencerspin_5 = 'Y', mftcerlev = 'Both', mftcerlev_det = 'Moderate',
    swellcerar = 'Mild swelling over the right upper trapezius.'
WHERE visit_id = 1

UPDATE system_settings SET expand_notes_text = 'Y'

-- SOAPSubjective and PriorVisits: visit 1's Subjective values and two complaints (one with the
-- builder's text, one without), the body areas the complaints builder offers, case types, and a
-- second case with an earlier visit and complaint to copy from.
UPDATE soap SET overall_pain = '6', overall_health = '5' WHERE visit_id = 1

INSERT INTO image_areas (image_area_id, description) VALUES (1, 'Head')
INSERT INTO image_areas (image_area_id, description) VALUES (2, 'Neck')
INSERT INTO image_areas (image_area_id, description) VALUES (3, 'Upper Back')
INSERT INTO image_areas (image_area_id, description) VALUES (4, 'Low Back')
INSERT INTO image_areas (image_area_id, description) VALUES (5, 'Left Shoulder')
INSERT INTO image_areas (image_area_id, description) VALUES (6, 'Right Shoulder')
INSERT INTO image_areas (image_area_id, description) VALUES (7, 'Left Knee')
INSERT INTO image_areas (image_area_id, description) VALUES (8, 'Right Knee')

INSERT INTO patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_text, feeling_today, pain_level)
VALUES (1, 1, 1, 2, 'Constant aching neck pain since the accident, worse when turning the head to the left.', 'Better', '6')
INSERT INTO patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_text, feeling_today, pain_level)
VALUES (1, 1, 1, 4, NULL, 'Same', '4')

INSERT INTO case_type (case_type_id, description) VALUES (1, 'Auto')
INSERT INTO case_type (case_type_id, description) VALUES (2, 'Workers Comp')
UPDATE cases SET case_type_id = 1, case_description = 'Rear-end collision' WHERE description = 'Auto accident'

INSERT INTO cases (patient_id, description, accident_date, case_type_id, case_description)
VALUES (1, 'Work injury', '2025-06-10', 2, 'Lifting at work')
INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date)
SELECT 1, case_id, 1, '2025-06-12 14:00:00' FROM cases WHERE case_description = 'Lifting at work'
INSERT INTO patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_text)
SELECT 1, case_id, visit_id, 3, 'Sharp pain between the shoulder blades after lifting boxes.' FROM visits WHERE visit_date = '2025-06-12 14:00:00'

UPDATE system_settings SET version2_only = 'N'
GO

-- CustomSOAP: two custom screens (101 cervical, 102 lumbar) and a phrase saved for visit 1 on 101.
-- A button_color_name starting with FF means the colour is the ARGB integer in button_color.
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (101, 1, 'Neck pain', '<TitleLastName> reports neck pain since the accident on <AccidentDate>.', 0, 'History', 'LightBlue', 'N')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (101, 2, 'Pain scale', '<He/She> rates <his/her> pain at ##Pain level## out of 10.', -6987, 'Pain', 'FFFFE4B5', 'N')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (101, 3, 'Tenderness', '<FirstName> has tenderness of the ^^Area^neck^upper back^lower back^shoulders^^.', 0, 'Palpation', 'LightGreen', 'Y')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (101, 4, 'Flexion', 'Cervical flexion is ##Degrees## degrees.', 0, 'Range of motion', 'Khaki', 'N')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (101, 5, 'Notes', 'Patient states: ', 0, 'Notes', 'Plum', 'Y')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (102, 1, 'Low back pain', '<TitleLastName> reports low back pain.', 0, 'History', 'LightBlue', 'N')
INSERT INTO custom_screens (screen_id, button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit)
VALUES (102, 6, 'Radiating pain', 'Pain radiates to the ^^Area^buttock^thigh^calf^foot^^ after ##Minutes## minutes of sitting.', 0, 'Radicular', 'LightGreen', 'N')

INSERT INTO phys_exam_custom (visit_id, screen_id, button_id, phrase, row_version, category)
VALUES (1, 101, 1, 'Ms. Doe reports neck pain since the accident on 01/02/2026.', 1, 'History')
GO

-- SOAPAssessment: today's assessment of visit 1's two complaints; visit 2 has no complaints.
UPDATE patient_complaints SET assessment_today = 'Better' WHERE visit_id = 1 AND image_area_id = 2
UPDATE patient_complaints SET assessment_today = 'Worse' WHERE visit_id = 1 AND image_area_id = 4

-- FunctionLimits and FunctionPrior: three levels with their sub-levels and items (one item no longer active);
-- visit 1 has one functional limit and one prior level ticked
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Mobility', 1, 'Active')
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Self-care', 2, 'Active')
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Lifting and carrying', 3, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Walking', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Standing', 2, NULL)
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Sitting', 3, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (2, 'Dressing', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (2, 'Bathing', 2, NULL)
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (3, 'Lifting', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (3, 'Carrying', 2, NULL)
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Walks less than one block', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Needs a cane to walk', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Cannot climb stairs', 3, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 2, 'Stands less than 15 minutes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 2, 'Stands less than one hour', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 3, 'Sits less than 30 minutes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 3, 'Sits less than two hours', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 4, 'Needs help with socks and shoes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 4, 'Cannot raise the arms to dress', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 5, 'Needs help in and out of the tub', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 6, 'Cannot lift more than 10 pounds', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 6, 'Cannot lift from the floor', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 7, 'Cannot carry groceries', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Walks only indoors', 4, 'Inactive')
INSERT INTO phys_exam_function_limits (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 4, 1, '2026-01-05 09:10:00')
INSERT INTO phys_exam_function_prior (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 1, 1, '2026-01-05 09:10:00')
GO

-- DutiesDuress and LossEnjoyment: levels of each type with their items, some with %1..%3 to fill in;
-- visit 1 has one duty under duress and one loss of enjoyment with their values
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (1, 'Work', 1, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (1, 'Household', 2, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (2, 'Recreation', 1, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (2, 'Social', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Works %1 hours a day despite pain', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Lifts %1 pounds at work with pain in the %2', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Sits at a computer with pain', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Cares for %1 children despite pain', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Does the laundry with pain', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Mows the lawn every %1 days, resting after %2 minutes', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Can no longer play %1', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Stopped %1 after %2 minutes because of %3', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Cannot go dancing', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (4, 'Missed %1 family events', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (4, 'Cannot hold a grandchild', 2, 'Active')
INSERT INTO phys_exam_duties_duress (visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) VALUES (1, 1, 1, '2026-01-05 09:10:00', '10', NULL, NULL)
INSERT INTO phys_exam_loss_enjoyment (visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) VALUES (1, 7, 1, '2026-01-05 09:10:00', 'golf', NULL, NULL)
GO

-- WorkRestrictions / PatientWorkRestrictionEdit: some diagnostic codes, visit 1's diagnoses, and one
-- restriction for patient 1, case 1 printing the first of them
INSERT INTO diagnostic_codes (diagnostic_id, code, description, category, snomed_ct_id) VALUES
    (1, 'M54.2', 'Cervicalgia', 'Cervical', '81680005'), (2, 'M54.50', 'Low back pain, unspecified', 'Lumbar', '279039007'),
    (3, 'S13.4XXA', 'Sprain of ligaments of cervical spine, initial encounter', 'Cervical', NULL),
    (4, 'M99.01', 'Segmental and somatic dysfunction of cervical region', 'Cervical', NULL),
    (5, 'M99.03', 'Segmental and somatic dysfunction of lumbar region', 'Lumbar', NULL)

INSERT INTO phys_exam_diagnosis (visit_id, diagnostic_id, sequence_no, snomed_ct_id, onset_dt) VALUES
    (1, 3, 1, NULL, '2026-01-02'), (1, 1, 2, '81680005', '2026-01-02'), (1, 4, 3, NULL, NULL)

INSERT INTO patient_work_restriction (restriction_id, patient_id, case_id, provider_id, treatment_dt, report_dt, action_office_visit,
    action_manipulation, restriction_level, lifting, standing, sitting, driving, restriction_end_dt, motion_kneeling, motion_bending,
    hand_keyboard, restriction_other, comment)
VALUES (1, 1, 1, 2, '2026-01-05', '2026-01-05', 'Y', 'Y', '3', '11-20 lbs.', '3-4 hours', '5-6 hours', '1-2 Hours', '2026-02-05', 'Y', 'Y',
    'Y', 'No work above shoulder height.', 'Reassess at the next visit.')

INSERT INTO patient_work_restriction_diagnosis (patient_work_restriction_diagnosis_id, restriction_id, diagnostic_id, include_in_report) VALUES
    (1, 1, 3, 'Y'), (2, 1, 1, '')
GO

-- SOAPTreatment: treatment areas, treatments with detail templates, exercises by area, the settings,
-- and visit 1's treatment row, two treatments given and one exercise logged.
INSERT INTO treatment_area (treatment_area_id, area, major_group, treatment_area_cat_id, status, seq_no, seq_no_activity) VALUES
    (1, 'C0', 'Cervical', 1, 'Active', 1, NULL), (2, 'C1', 'Cervical', 1, 'Active', 2, NULL), (3, 'C2', 'Cervical', 1, 'Active', 3, NULL),
    (4, 'C5', 'Cervical', 1, 'Active', 4, NULL), (5, 'C7', 'Cervical', 1, 'Active', 5, NULL), (6, 'T1', 'Thoracic', 1, 'Active', 6, NULL),
    (7, 'T6', 'Thoracic', 1, 'Active', 7, NULL), (8, 'T12', 'Thoracic', 1, 'Active', 8, NULL), (9, 'L1', 'Lumbar', 1, 'Active', 9, NULL),
    (10, 'L4', 'Lumbar', 1, 'Active', 10, NULL), (11, 'L5', 'Lumbar', 1, 'Active', 11, NULL), (12, 'S1', 'Sacrum', 1, 'Active', 12, NULL),
    (13, 'Coccyx', 'Sacrum', 1, 'Inactive', 13, NULL),
    (20, 'Shoulder', 'Extremity', 2, 'Active', 1, 3), (21, 'Elbow', 'Extremity', 2, 'Active', 2, NULL), (22, 'Knee', 'Extremity', 2, 'Active', 3, 4),
    (30, 'Neck', 'Other', 3, 'Active', 1, 1), (31, 'Low Back', 'Other', 3, 'Active', 2, 2), (32, 'TMJ', 'Other', 3, 'Active', 3, NULL)

INSERT INTO treatments (treatment_id, description, treatment_detail, auto_treatment_detail, treatment_cat_id, status, sequence_no) VALUES
    (1, 'Diversified adjustment', NULL, 'N', 1, 'Active', 1), (2, 'Activator adjustment', 'Setting ##Force##', 'N', 1, 'Active', 2),
    (3, 'Electrical stimulation', '^^Type^IFC^TENS^Russian^^ for ##Minutes## minutes', 'Y', 2, 'Active', 1),
    (4, 'Ultrasound', '##Watts## w/cm2', 'N', 2, 'Active', 2), (5, 'Hot pack', NULL, 'N', 2, 'Inactive', 3),
    (6, 'Therapeutic exercise', '##Minutes## minutes', 'N', 3, 'Active', 1)

INSERT INTO exercises (exercise_id, description, status) VALUES
    (1, 'Chin tucks', 'Active'), (2, 'Neck rotation', 'Active'), (3, 'Bird dog', 'Active'), (4, 'Pelvic tilt', 'Active'),
    (5, 'Wall slides', 'Active'), (6, 'Straight leg raise', 'Active'), (7, 'Cat stretch', 'Inactive')

INSERT INTO exercises_area_mapping (treatment_area_id, exercise_id, sequence_no) VALUES
    (30, 1, 1), (30, 2, 2), (31, 3, 1), (31, 4, 2), (31, 7, 3), (20, 5, 1), (22, 6, 1)

UPDATE system_settings SET adjustment_treatment_id = 1, adjunctive_treatment_id = 3, rehab_treatment_id = 6,
    enable_treatment_delete_all = 'Y', treatment_area_no_spill = 'N', show_listings_only = 'N', only_highlight_sublux = 'N', treatment_row_move = 'Y'

INSERT INTO phys_exam_daily_treatments (visit_id, patient_id, case_id, notes, treating_provider_id, tolerated, log_duration, doctor_notes)
VALUES (1, 1, 1, 'Patient tolerated treatment well.', 1, 'No Pain', '20', 'Ask about the new mattress.')

INSERT INTO phys_exam_daily_treatments_detail (visit_id, area, area_location, treatment_details, treatment_id, row_version) VALUES
    (1, 'C5', 'Left', NULL, 1, 1), (1, 'L4 to L5', 'Bilaterally', 'IFC for 10 minutes', 3, 1)

INSERT INTO phys_exam_daily_treatments_log (visit_id, treatment_area_id, exercise_id, area_location, set1_reps, set1_no, comments, row_version, create_dt)
VALUES (1, 30, 1, 'Both', '10', '2', 'Slow', 1, '2026-01-05 09:30:00')
GO

-- QualityMeasures: the lists of its combo boxes (ids 61-75; 64 is not used), smoking statuses,
-- visit 1's answers, vitals and smoking history, and two referrals made at visit 1 (a report
-- back from the second only).
INSERT INTO combo_boxes (combo_box_id, query_text) VALUES
    (61, 'select code, description from quality_measure_codes where combo_box_id = 61 order by seq_no'),
    (62, 'select code, description from quality_measure_codes where combo_box_id = 62 order by seq_no'),
    (63, 'select code, description from quality_measure_codes where combo_box_id = 63 order by seq_no'),
    (65, 'select code, description from quality_measure_codes where combo_box_id = 65 order by seq_no'),
    (66, 'select code, description from quality_measure_codes where combo_box_id = 66 order by seq_no'),
    (67, 'select code, description from quality_measure_codes where combo_box_id = 67 order by seq_no'),
    (68, 'select code, description from quality_measure_codes where combo_box_id = 68 order by seq_no'),
    (69, 'select code, description from quality_measure_codes where combo_box_id = 69 order by seq_no'),
    (70, 'select code, description from quality_measure_codes where combo_box_id = 70 order by seq_no'),
    (71, 'select code, description from quality_measure_codes where combo_box_id = 71 order by seq_no'),
    (72, 'select code, description from quality_measure_codes where combo_box_id = 72 order by seq_no'),
    (73, 'select code, description from quality_measure_codes where combo_box_id = 73 order by seq_no'),
    (74, 'select code, description from quality_measure_codes where combo_box_id = 74 order by seq_no'),
    (75, 'select code, description from quality_measure_codes where combo_box_id = 75 order by seq_no')

INSERT INTO quality_measure_codes (combo_box_id, code, description, seq_no) VALUES
    (61, '185349003', 'Encounter for check up', 1), (61, '390906007', 'Follow-up encounter', 2), (61, '308335008', 'Patient encounter procedure', 3),
    (62, '4040F', 'Pneumococcal vaccine administered or previously received', 1),
    (62, '4040F-1P', 'Pneumococcal vaccine not administered for medical reasons', 2),
    (62, '4040F-8P', 'Pneumococcal vaccine not administered, reason not given', 3),
    (63, '3288F-1P', 'Medical reason for not assessing fall risk (patient not ambulatory)', 1),
    (63, '3288F-8P', 'Fall risk not assessed, reason not given', 2),
    (65, '371530004', 'Clinical consultation report', 1), (65, '371531000', 'Report of clinical encounter', 2), (65, '373942005', 'Discharge summary', 3),
    (66, 'G8430', 'Patient not eligible for a check of current medications', 1),
    (66, 'G8428', 'Current medications not documented, reason not given', 2),
    (67, 'MED', 'Medical reason (foot exam not possible)', 1), (67, 'PAT', 'Patient declined the foot exam', 2),
    (68, 'G8482', 'Influenza immunization administered or previously received', 1),
    (68, 'G8483', 'Influenza immunization not administered for documented reasons', 2),
    (68, 'G8484', 'Influenza immunization not administered, reason not given', 3),
    (69, 'ALLERGY', 'Allergy to the vaccine', 1), (69, 'DECLINED', 'Patient declined', 2), (69, 'SUPPLY', 'Vaccine not available', 3),
    (70, '4004F', 'Screened for tobacco use, cessation intervention given to a user', 1), (70, '1036F', 'Current tobacco non-user', 2),
    (71, '4004F-1P', 'Medical reason for not screening for tobacco use', 1),
    (71, '4004F-8P', 'Tobacco screening or intervention not done, reason not given', 2),
    (72, 'G8420', 'BMI within normal parameters, no follow-up plan required', 1),
    (72, 'G8417', 'BMI above normal parameters, follow-up plan documented', 2),
    (72, 'G8418', 'BMI below normal parameters, follow-up plan documented', 3),
    (73, 'G8422', 'BMI not documented, patient not eligible', 1),
    (73, 'G8938', 'BMI outside normal parameters, no follow-up plan, patient not eligible', 2),
    (73, 'G8421', 'BMI not documented, reason not given', 3),
    (74, 'XRAY', 'X-ray of the lumbar spine', 1), (74, 'MRI', 'MRI of the lumbar spine', 2), (74, 'CT', 'CT scan of the lumbar spine', 3),
    (75, 'MED', 'Medical reason for not measuring blood pressure', 1), (75, 'PAT', 'Patient declined a blood pressure reading', 2)

INSERT INTO smoking_status (smoking_status_id, description, snomed_ct_id) VALUES
    (1, 'Current every day smoker', 449868002), (2, 'Current some day smoker', 428041000124106), (3, 'Former smoker', 8517006),
    (4, 'Never smoker', 266919005), (5, 'Smoker, status unknown', 77176002), (9, 'Unknown if ever smoked', 266927001)

INSERT INTO phys_exam_quality_measures (visit_id, patient_id, case_id, tobacco_intervention_code, snomed_ct_id, smoker_recode, bmi_action_code,
    fall_assessment_today, bed_bound_start_dt, influenza_code, documented_medications, foot_exam_visual)
VALUES (1, 1, 1, '1036F', 8517006, '3', 'G8417', 'Y', '2026-01-03', 'G8482', '428191000124101', '401191002')

INSERT INTO phys_exam_vitals (visit_id, patient_id, case_id, bp_systolic, bp_diastolic, height_inches, weight_lbs, smoking_status_id, packs_per_day, smoking_year_start, smoking_year_end)
VALUES (1, 1, 1, 128, 82, 64, 170, 3, 1, 1998, 2015)

INSERT INTO patient_referrals (patient_id, case_id, visit_id, referral_date, referred_to, reason)
VALUES (1, 1, 1, '2026-01-05', 'Dr. Alan Park, Orthopedics', 'Persistent low back pain')
INSERT INTO patient_referrals (patient_id, case_id, visit_id, referral_date, referred_to, reason, comm_received_code, received_dt)
VALUES (1, 1, 1, '2026-01-05', 'Valley Imaging Center', 'MRI of the lumbar spine', '371530004', '2026-01-12')
GO

-- SOAPPlan2 (Plan): the treatments' default purposes, their categories and predefined plans, goal
-- options, the plan settings and combo lists, visit 2's diagnosis, and both visits' plans (visit
-- 1's with its treatments and detailed goals)
UPDATE system_settings SET enable_plan_counter = 'Y'

INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (12, 'select treatment_cat_id, description from treatment_categories order by treatment_cat_id')
INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (-16, 'select ''Every'', ''Every'' union all select ''as needed'', ''as needed'' union all select ''on a PRN basis'', ''on a PRN basis'' union all select ''visit'', ''visit''')
INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (-43, 'select ''Days'', ''Days'' union all select ''Weeks'', ''Weeks'' union all select ''Months'', ''Months'' union all select ''Visits'', ''Visits''')

INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (1, 'Adjustments')
INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (2, 'Adjunctive')
INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (3, 'Rehab')

UPDATE treatments SET purpose = 'To restore joint motion', auto_purpose = 'Y' WHERE treatment_id = 1
UPDATE treatments SET purpose = 'To relax the muscles', auto_purpose = 'Y' WHERE treatment_id = 3
UPDATE treatments SET purpose = 'To reduce inflammation', auto_purpose = 'N' WHERE treatment_id = 4
UPDATE treatments SET purpose = 'To strengthen the core muscles', auto_purpose = 'Y' WHERE treatment_id = 6

INSERT INTO plans (description, status, sequence_no, plan_comments, plan_goals) VALUES ('Acute Low Back', 'Active', 1, 'Re-examine after twelve visits.', 'Reduce pain and restore lumbar motion.')
INSERT INTO plans (description, status, sequence_no, plan_comments, plan_goals) VALUES ('Neck Maintenance', 'Active', 2, NULL, 'Keep full cervical motion.')
INSERT INTO plans (description, status, sequence_no, plan_comments, plan_goals) VALUES ('Old Protocol', 'Inactive', 3, NULL, NULL)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 1, '3', 'week', NULL, '4', 'week', 2, 'To restore joint motion', 1)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 3, '3', 'week', '15', '4', 'week', NULL, NULL, 2)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 6, '2', 'week', '20', '6', 'week', NULL, 'To strengthen the core muscles', 3)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (2, 1, '1', 'month', NULL, '6', 'month', 1, NULL, 1)

INSERT INTO phys_exam_diagnosis (visit_id, diagnostic_id, sequence_no) VALUES (2, 2, 1)

INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Increase', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Decrease', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Return to', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'range of motion', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'pain', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'standing tolerance', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'percent', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'minutes', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'degrees', 'Inactive')

INSERT INTO soap2 (visit_id, ObjectivePlan, Plan_number_of_visits, plan_start_dt, Plan_Comments, Plan_goals,
    short_term_goal_duration, short_term_goal_period, long_term_goal_duration, long_term_goal_period, detail_goals_comment)
VALUES (1, 'Change Plan', 12, '2026-01-05', 'Home exercises twice a day.', 'Return to work without restrictions.', 2, 'Weeks', 6, 'Weeks', 'Goals reviewed with the patient.')
INSERT INTO soap2 (visit_id, ObjectivePlan, Plan_number_of_visits, plan_start_dt)
VALUES (2, 'Proceed with Therapies as directed', 12, '2026-01-05')

INSERT INTO phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order, row_version)
VALUES (1, 1, '3', 'week', '', '4', 'week', 3, 'To restore joint motion', 1, 1)
INSERT INTO phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order, row_version)
VALUES (1, 4, '2', 'week', '10', '3', 'week', NULL, NULL, 2, 1)

INSERT INTO phys_exam_plan_goals (visit_id, sequence_no, term, action, body_part, description, amount, amount_qualifier, status, row_version)
VALUES (1, 1, 'Goal', NULL, NULL, 'Stands less than 15 minutes', NULL, NULL, NULL, 1)
INSERT INTO phys_exam_plan_goals (visit_id, sequence_no, term, action_id, action, body_part_id, body_part, description_id, description, amount, amount_qualifier_id, amount_qualifier, status, row_version)
VALUES (1, 2, 'Short', 1, 'Increase', 22, 'Knee', 6, 'standing tolerance', '30', 8, 'minutes', 'Progressing', 1)
GO
