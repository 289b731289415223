#!/usr/bin/env bash
# Starts the program with all it needs: MariaDB loaded from db/, the NIMS stand-in on 127.0.0.1,
# SuClient.ini beside the exe, MONO_IOMAP=all, and an X display (Xvfb where there is none).
set -e
cd "$(dirname "$0")"
NIMS_PORT=${NIMS_PORT:-18080}
dotnet build DrugManagementVB.slnx -v q -nologo
mysqladmin ping > /dev/null 2>&1 || service mariadb start > /dev/null
bash db/load.sh
# Printing goes to cups-pdf's "PDF" queue as the default printer: each job's pages land in ~/PDF.
if [ -e /usr/lib/cups/backend/cups-pdf ]; then
    lpstat -r 2> /dev/null | grep -q "scheduler is running" || service cups start > /dev/null
    for i in $(seq 10); do lpstat -r 2> /dev/null | grep -q "scheduler is running" && break; sleep 1; done
    lpstat -v PDF > /dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E 2> /dev/null
    lpadmin -d PDF
fi
BIN=src/bin/Debug/net48
# The NIMS stand-in answers every address of the program's NimsBaseUrl setting.
if ! curl -s -o /dev/null "http://127.0.0.1:$NIMS_PORT/"; then
    mono stubs/NimsService/bin/Debug/net48/NimsService.exe "$NIMS_PORT" > /tmp/nims-stand-in.log 2>&1 &
    sleep 1
fi
perl -0pi -e "s#(<setting name=\"NimsBaseUrl\"[^>]*>\s*)<value(\s*/>|>[^<]*</value>)#\\1<value>http://127.0.0.1:$NIMS_PORT</value>#" "$BIN/DrugManagementVB.exe.config"
if [ -z "$DISPLAY" ]; then
    Xvfb :77 -screen 0 1920x1200x24 > /dev/null 2>&1 &
    export DISPLAY=:77
    sleep 1
fi
cd "$BIN"
LANG=ko_KR.UTF-8 MONO_IOMAP=all exec mono DrugManagementVB.exe
