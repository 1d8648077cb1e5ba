-- Stands in for what Oracle has built in and MariaDB 10.11 (sql_mode=ORACLE) lacks, as far as the
-- POS's SQL (004, 005) uses it. Loaded into RES_POS by stubs/mariadb/start-db.sh before the schema.
-- (NVL, DECODE, TO_CHAR, SYSDATE, ROWNUM, DUAL, SUBSTR, ROUND, sequences are already there.)
DELIMITER //

-- TO_DATE(text, mask): the masks the code passes, in any case: 'yyyy/mm/dd hh24:mi:ss',
-- 'yyyymmddhh24miss', 'yyyymmdd', 'yyyy/mm/dd'. As in Oracle, text that gives every digit may leave
-- out the mask's punctuation (fm_Order.AddMeal.vb passes '20261214231000' with 'yyyy/mm/dd hh24:mi:ss').
CREATE OR REPLACE FUNCTION TO_DATE(s VARCHAR2, f VARCHAR2) RETURN DATE DETERMINISTIC AS
  m VARCHAR2(64) := LOWER(f);
BEGIN
  IF s REGEXP '^[0-9]+$' THEN
    m := REGEXP_REPLACE(m, '[^a-z0-9]', '');
  END IF;
  RETURN STR_TO_DATE(s, REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(m,
    'hh24', '%H'), 'yyyy', '%Y'), 'mi', '%i'), 'mm', '%m'), 'dd', '%d'), 'ss', '%s'));
END;
//

-- TO_NUMBER(x): the code applies it to a day count (see the provider's date difference rewrite).
CREATE OR REPLACE FUNCTION TO_NUMBER(n NUMBER) RETURN NUMBER DETERMINISTIC AS
BEGIN
  RETURN n;
END;
//

DELIMITER ;

-- Oracle's dictionary view of the user's tables (fm_37_001, fm_41_001 list TABLE_NAME).
CREATE OR REPLACE VIEW USER_TABLES AS
  SELECT UPPER(TABLE_NAME) AS TABLE_NAME FROM information_schema.TABLES
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_TYPE = 'BASE TABLE';
