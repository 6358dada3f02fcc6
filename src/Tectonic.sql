-- The database that the TecDAL table adapters read and write. SQLite keeps sqlite_sequence itself.
CREATE TABLE actions (task_id TEXT, action_id TEXT PRIMARY KEY, action_type INTEGER, is_inactive INTEGER, result INTEGER, input BLOB, output BLOB, shape BLOB, description TEXT, ExceptionsManager BLOB, execution_precedence INTEGER);
CREATE TABLE global_lookup (no INTEGER PRIMARY KEY, name TEXT);
CREATE TABLE globals (name TEXT PRIMARY KEY, value TEXT, type INTEGER);
CREATE TABLE groups (id TEXT PRIMARY KEY, name TEXT);
CREATE TABLE history (no INTEGER PRIMARY KEY AUTOINCREMENT, task_id TEXT, entry_type INTEGER, message TEXT, date_entry_date TEXT, status TEXT);
CREATE TABLE settings (is_cacadore_enabled INTEGER, is_history_enabled INTEGER, is_triggers_enabled INTEGER);
CREATE TABLE task_variables (task_id TEXT, variable_name TEXT, variable_value TEXT, no INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE tasks (id TEXT PRIMARY KEY, group_id TEXT, is_wait_between_actions INTEGER, date_last_time_run TEXT, last_time_run_result TEXT, date_nexttime_run TEXT, name TEXT, triggers_when TEXT, is_enables INTEGER, break_on_fail INTEGER);
CREATE TABLE tasks_states (task_id TEXT PRIMARY KEY, current_executed_action TEXT, next_trigger_id TEXT, task_status INTEGER, previous_trigger_id TEXT, current_trigger_id TEXT);
CREATE TABLE triggers (trigger_id TEXT PRIMARY KEY, task_id TEXT, type INTEGER, inner_trigger BLOB, task BLOB, calendar BLOB, description TEXT, misfireCommand INTEGER);
