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
