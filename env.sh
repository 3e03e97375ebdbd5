# The environment that the program and its tests run in: day-first dates, backslash paths, and
# the DSNs of the project's odbc.ini.
export LANG=en_GB.UTF-8
export MONO_IOMAP=all
export ODBCINI="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/WindowsApplication1/src/db/odbc.ini"
