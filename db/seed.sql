-- Rows the screens start from: one patient with one case and two visits.

INSERT INTO patients (first_name, last_name, title, sex, birth_date) VALUES ('Jane', 'Doe', 'Ms.', 'F', '1980-03-15')

INSERT INTO cases (patient_id, description, accident_date) VALUES (1, 'Auto accident', '2026-01-02')

INSERT INTO visit_type (visit_type_id, description) VALUES (1, 'Initial Exam')
INSERT INTO visit_type (visit_type_id, description) VALUES (2, 'Daily Visit')

INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 1, '2026-01-05 09:00:00')
INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 2, '2026-01-08 10:30:00')

INSERT INTO providers (provider_id, first_name, last_name) VALUES (1, 'John', 'Smith')
INSERT INTO providers (provider_id, first_name, last_name) VALUES (2, 'Mary', 'Jones')

INSERT INTO system_settings (setting_id) VALUES (1)

INSERT INTO soap (visit_id, patient_id, case_id, hot, Massage, Ultrasound, Plan_Comments)
VALUES (1, 1, 1, 'Y', 'Y', 'Y', 'Three visits a week for four weeks.')

INSERT INTO visits_large_text (visit_id, patient_id, case_id, mri_results)
VALUES (1, 1, 1, 'MRI of the lumbar spine: mild disc bulge at L4-L5, no nerve root compression.')

INSERT INTO phys_exam_red_yellow_flags (visit_id, patient_id, case_id, red_trauma, yellow_moods)
VALUES (1, 1, 1, 'Y', 'Y')
GO

-- SOAPSubjective and PriorVisits: visit 1's Subjective values and two complaints (one with the
-- builder's text, one without), the body areas the complaints builder offers, case types, and a
-- second case with an earlier visit and complaint to copy from.
UPDATE soap SET overall_pain = '6', overall_health = '5', Subjective_Comments = 'Sleeps poorly because of the neck.'
WHERE visit_id = 1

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

UPDATE system_settings SET version2_only = 'N', expand_notes_text = 'Y'
GO
