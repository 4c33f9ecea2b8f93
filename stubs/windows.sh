# Stand-in for Windows itself, sourced by the start and test commands: ". stubs/windows.sh FOLDER".
# FOLDER is the scratch Windows: its registry (seeded once from registry.reg), its C: drive and
# the log of the stand-in programs in bin/. It is kept once prepared, so applied tweaks persist.
# Exports HOME, MONO_REGISTRY_PATH, MONO_IOMAP, PATH and SCRATCH, and leaves the shell in FOLDER,
# where Mono's path mapping finds the C: drive.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
mkdir -p "$1"
export SCRATCH=$(cd "$1" && pwd)
export HOME="$SCRATCH/home" MONO_REGISTRY_PATH="$SCRATCH/registry" MONO_IOMAP=all
export PATH="$stubs/bin:$PATH"
cd "$SCRATCH"
if [ ! -d registry ]; then
    datastore='C:/Windows/Performance/WinSAT/DataStore'
    mkdir -p "$HOME" registry C:/ProgramData "$datastore"
    cp "$stubs/WinSAT.xml" "$datastore/2014-06-01 10.00.00.000 Formal.Assessment (Initial).WinSAT.xml"
    # Mono looks for this folder under its literal Windows name, backslashes included.
    ln -s "$datastore" 'C:\Windows\Performance\WinSAT\DataStore\'
    processor=$(sed -n 's/^model name[[:space:]]*: //p' /proc/cpuinfo | head -n 1)
    sed "s|%PROCESSOR_NAME%|$processor|" "$stubs/registry.reg" | awk -v cu="$HOME/.mono/registry/CurrentUser" -v lm="$MONO_REGISTRY_PATH/LocalMachine" -v cr="$MONO_REGISTRY_PATH/ClassesRoot" '
        function close_key() { if (file != "") { print "</values>" > file; close(file) } }
        function xml(s) { gsub(/&/, "\\&amp;", s); gsub(/</, "\\&lt;", s); gsub(/>/, "\\&gt;", s); gsub(/"/, "\\&quot;", s); return s }
        function unquote(s) { s = substr(s, 2, length(s) - 2); gsub(/\\"/, "\"", s); gsub(/\\\\/, "\\", s); return s }
        function hex(s,   n, i) { n = 0; s = tolower(s); for (i = 1; i <= length(s); i++) n = n * 16 + index("0123456789abcdef", substr(s, i, 1)) - 1; return n }
        /^\[/ {
            close_key()
            key = substr($0, 2, length($0) - 2); hive = key; sub(/\\.*/, "", hive); sub(/^[^\\]*\\/, "", key)
            dir = (hive == "HKEY_CURRENT_USER" ? cu : hive == "HKEY_LOCAL_MACHINE" ? lm : cr) "/" tolower(key)
            gsub(/\\/, "/", dir)
            system("mkdir -p \"" dir "\"")
            file = dir "/values.xml"; print "<values>" > file
            next
        }
        /^("|@)/ {
            eq = index($0, "\"="); if (substr($0, 1, 1) == "@") eq = 1
            name = (eq == 1) ? "" : unquote(substr($0, 1, eq)); data = substr($0, eq + 2)
            if (data ~ /^dword:/) { type = "int"; text = hex(substr(data, 7)) }
            else if (data ~ /^hex:/) {
                type = "bytearray"; n = split(substr(data, 5), bytes, ","); octal = ""
                for (i = 1; i <= n; i++) octal = octal sprintf("\\%03o", hex(bytes[i]))
                cmd = "printf \"" octal "\" | base64"; cmd | getline text; close(cmd)
            }
            else { type = "string"; text = unquote(data) }
            print "<value name=\"" xml(name) "\" type=\"" type "\">" xml(text) "</value>" > file
        }
        END { close_key() }'
fi
