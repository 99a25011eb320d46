#!/bin/sh
# Start script: runs the built program under Mono.
# Stands in for what Windows gives every program: backslash paths (MONO_IOMAP=all) and the
# regional-settings key HKEY_CURRENT_USER\Control Panel\International (value sDecimal), which
# MainForm_Load reads. Mono keeps its registry in files and has no such key, so it is seeded here
# when missing.
here=$(cd "$(dirname "$0")/.." && pwd)
key="$HOME/.mono/registry/CurrentUser/control panel/international"
if [ ! -f "$key/values.xml" ]; then
    mkdir -p "$key"
    printf '<values>\n<value name="sDecimal"\ntype="string">.</value>\n</values>\n' > "$key/values.xml"
fi
export MONO_IOMAP=all
exec mono "$here/src/bin/Debug/net48/Kixtarter.exe" "$@"
