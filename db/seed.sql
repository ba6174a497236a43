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

-- SOAPPlan2 (Plan): treatments and predefined plans to choose from, the visit's diagnoses, plan and goals
UPDATE system_settings SET enable_plan_counter = 'Y'

INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (12, 'select treatment_cat_id, description from treatment_categories order by treatment_cat_id')
INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (-16, 'select ''Every'', ''Every'' union all select ''as needed'', ''as needed'' union all select ''on a PRN basis'', ''on a PRN basis'' union all select ''visit'', ''visit''')
INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (-43, 'select ''Days'', ''Days'' union all select ''Weeks'', ''Weeks'' union all select ''Months'', ''Months'' union all select ''Visits'', ''Visits''')

INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (1, 'Adjustments')
INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (2, 'Adjunctive')
INSERT INTO treatment_categories (treatment_cat_id, description) VALUES (3, 'Rehab')

INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (1, 'Spinal Manipulation', 'Active', 1, 'To restore joint motion', 'Y')
INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (1, 'Extremity Adjustment', 'Active', 2, 'To restore joint motion', 'N')
INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (2, 'Ultrasound', 'Active', 3, 'To reduce inflammation', 'N')
INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (2, 'Moist Heat', 'Active', 4, 'To relax the muscles', 'Y')
INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (2, 'Diathermy', 'Inactive', 5, NULL, NULL)
INSERT INTO treatments (treatment_cat_id, description, status, sequence_no, purpose, auto_purpose) VALUES (3, 'Therapeutic Exercises', 'Active', 6, 'To strengthen the core muscles', 'Y')

INSERT INTO plans (description, status, sequence_no, plan_comments, plan_goals) VALUES ('Acute Low Back', 'Active', 1, 'Re-examine after twelve visits.', 'Reduce pain and restore lumbar motion.')
INSERT INTO plans (description, status, sequence_no, plan_comments, plan_goals) VALUES ('Neck Maintenance', 'Active', 2, NULL, 'Keep full cervical motion.')
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 1, '3', 'week', NULL, '4', 'week', 2, 'To restore joint motion', 1)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 4, '3', 'week', '15', '4', 'week', NULL, NULL, 2)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (1, 6, '2', 'week', '20', '6', 'week', NULL, 'To strengthen the core muscles', 3)
INSERT INTO plan_treatments (plan_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order)
VALUES (2, 1, '1', 'month', NULL, '6', 'month', 1, NULL, 1)

INSERT INTO diagnostic_codes (code, description) VALUES ('847.0', 'Sprain of neck')
INSERT INTO diagnostic_codes (code, description) VALUES ('847.2', 'Sprain of lumbar region')
INSERT INTO diagnostic_codes (code, description) VALUES ('724.2', 'Lumbago')
INSERT INTO phys_exam_diagnosis (visit_id, diagnostic_id, sequence_no) VALUES (1, 2, 1)
INSERT INTO phys_exam_diagnosis (visit_id, diagnostic_id, sequence_no) VALUES (1, 1, 2)
INSERT INTO phys_exam_diagnosis (visit_id, diagnostic_id, sequence_no) VALUES (2, 2, 1)

INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Increase', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Decrease', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (1, 'Return to', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'range of motion', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'pain', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (2, 'sitting tolerance', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'percent', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'minutes', 'Active')
INSERT INTO goal_options (option_type_id, description, status) VALUES (3, 'degrees', 'Inactive')

INSERT INTO treatment_area (treatment_area_cat_id, area, major_group, seq_no, status) VALUES (1, 'Cervical', 'Spine', 1, 'Active')
INSERT INTO treatment_area (treatment_area_cat_id, area, major_group, seq_no, status) VALUES (1, 'Lumbar', 'Spine', 2, 'Active')
INSERT INTO treatment_area (treatment_area_cat_id, area, major_group, seq_no, status) VALUES (2, 'Shoulder', 'Upper', 3, 'Active')
INSERT INTO treatment_area (treatment_area_cat_id, area, major_group, seq_no, status) VALUES (2, 'Low back', 'Trunk', 4, 'Active')
INSERT INTO treatment_area (treatment_area_cat_id, area, major_group, seq_no, status) VALUES (2, 'Knee', 'Lower', 5, 'Active')

INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Sitting more than 30 minutes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 2, 'Lifting more than 20 pounds', 2, 'Active')
INSERT INTO phys_exam_function_limits (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 1, 1, '2026-01-05')
INSERT INTO phys_exam_function_limits (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 2, 1, '2026-01-05')

INSERT INTO soap2 (visit_id, ObjectivePlan, Plan_number_of_visits, plan_start_dt, Plan_Comments, Plan_goals,
    short_term_goal_duration, short_term_goal_period, long_term_goal_duration, long_term_goal_period, detail_goals_comment)
VALUES (1, 'Change Plan', 12, '2026-01-05', 'Home exercises twice a day.', 'Return to work without restrictions.', 2, 'Weeks', 6, 'Weeks', 'Goals reviewed with the patient.')
INSERT INTO soap2 (visit_id, ObjectivePlan, Plan_number_of_visits, plan_start_dt)
VALUES (2, 'Proceed with Therapies as directed', 12, '2026-01-05')

INSERT INTO phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order, row_version)
VALUES (1, 1, '3', 'week', '', '4', 'week', 2, 'To restore joint motion', 1, 1)
INSERT INTO phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, plan_order, row_version)
VALUES (1, 3, '2', 'week', '10', '3', 'week', NULL, NULL, 2, 1)

INSERT INTO phys_exam_plan_goals (visit_id, sequence_no, term, action, body_part, description, amount, amount_qualifier, status, row_version)
VALUES (1, 1, 'Goal', NULL, NULL, 'Sitting more than 30 minutes', NULL, NULL, NULL, 1)
INSERT INTO phys_exam_plan_goals (visit_id, sequence_no, term, action_id, action, body_part_id, body_part, description_id, description, amount, amount_qualifier_id, amount_qualifier, status, row_version)
VALUES (1, 2, 'Short', 1, 'Increase', 4, 'Low back', 6, 'sitting tolerance', '30', 8, 'minutes', 'Progressing', 1)
GO
