# Builds the program and starts it.
set -e
cd "$(dirname "$0")"
dotnet build src -v q -nologo
mono src/bin/Debug/net48/Comunicacionserialprueba.exe "$@"
