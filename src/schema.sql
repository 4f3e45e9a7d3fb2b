CREATE TABLE IF NOT EXISTS customers (
    var_cus_id VARCHAR(20) PRIMARY KEY,
    var_cus_name VARCHAR(100) NOT NULL,
    var_cus_address VARCHAR(200) NOT NULL,
    var_cus_phone VARCHAR(20) NOT NULL
);

CREATE TABLE IF NOT EXISTS employees (
    var_emp_id VARCHAR(20) PRIMARY KEY,
    var_emp_name VARCHAR(100) NOT NULL,
    var_emp_address VARCHAR(200) NOT NULL,
    var_emp_phone VARCHAR(20) NOT NULL
);

-- var_crd_status, the fourth column: N not opened, E verified and dispatched, D denied.
CREATE TABLE IF NOT EXISTS crdcard (
    var_crd_id INT AUTO_INCREMENT PRIMARY KEY,
    var_crd_cus_id VARCHAR(20) NOT NULL,
    var_crd_type VARCHAR(20) NOT NULL,
    var_crd_status CHAR(1) NOT NULL
);

CREATE TABLE IF NOT EXISTS transactions (
    var_txn_id INT AUTO_INCREMENT PRIMARY KEY,
    var_txn_cus_id VARCHAR(20) NOT NULL,
    var_txn_date DATE NOT NULL,
    var_txn_details VARCHAR(200) NOT NULL,
    var_txn_amount DECIMAL(12, 2) NOT NULL
);
