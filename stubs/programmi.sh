# Sourced by start.sh and tests/run.sh: puts the stand-in of stubs/Programmi (built beforehand)
# where Social Manager looks for Word, Excel, PowerPoint, Acrobat and Explorer, and sets the
# environment it runs in under Mono.
radice=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
programma="$radice/stubs/Programmi/bin/Release/net48/Programmi.exe"
export MONO_IOMAP=all XDG_DATA_HOME="$radice/.programmi/dati" PATH="$radice/.programmi/bin:$PATH"
office="$XDG_DATA_HOME/applications/Microsoft Office/Office16"
acrobat="/opt/Adobe/Acrobat DC/Acrobat"
mkdir -p "$office" "$radice/.programmi/bin"
for nome in winword excel powerpnt; do cp "$programma" "$office/$nome.exe"; done
mkdir -p "$acrobat" && cp "$programma" "$acrobat/Acrobat.exe" || echo "Acrobat's stand-in could not be put in $acrobat" >&2
# Mono starts a program found on PATH by its bare name, so explorer.exe there is a script.
cp "$programma" "$radice/.programmi/explorer.exe"
printf '#!/bin/sh\nexec mono "%s" "$@"\n' "$radice/.programmi/explorer.exe" > "$radice/.programmi/bin/explorer.exe"
chmod +x "$radice/.programmi/bin/explorer.exe"
