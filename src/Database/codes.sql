-- Schema of the codes database: the ICD-9 to ICD-10 mapping that the ICD report reads as codes..x.

CREATE TABLE ICD10_codes (
    icd10_code varchar(10) NOT NULL PRIMARY KEY,
    description nvarchar(255)
);

CREATE TABLE icd9_to_icd10 (
    icd9_codex varchar(10) NOT NULL,
    icd10_code varchar(10) NOT NULL,
    ICD10_codex varchar(10),
    PRIMARY KEY (icd9_codex, icd10_code)
);
