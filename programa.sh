#!/bin/bash
# Starts one program: bash programa.sh MenuSegu | JalmeTo | MenuCont | MenuFact | MenuClinic
# Database up and seeded (db/iniciar.sh), the program built, run under mono from its own folder
# (the parameter folder SaguParam is found above it), on an Xvfb display when there is none.
ROOT="$(cd "$(dirname "$0")" && pwd)"
case "$1" in
  JalmeTo) P=001_JalmeTo ;; MenuSegu) P=002_MenuSegu ;; MenuCont) P=003_MenuCont ;;
  MenuFact) P=004_MenuFact ;; MenuClinic) P=006_MenuClinic ;;
  *) echo "uso: bash programa.sh JalmeTo|MenuSegu|MenuCont|MenuFact|MenuClinic"; exit 2 ;;
esac
bash "$ROOT/db/iniciar.sh" || exit 1
dotnet build "$ROOT/$P/src/$1.vbproj" -nologo -v q -clp:ErrorsOnly || exit 1
if [ -z "$DISPLAY" ]; then
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
[ -f "$ROOT/stubs/smtp_sink.py" ] && ! (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null && \
  { python3 "$ROOT/stubs/smtp_sink.py" 2525 >/dev/null 2>&1 & }
cd "$ROOT/$P/src/bin/Debug/net48" && exec mono "$1.exe"
