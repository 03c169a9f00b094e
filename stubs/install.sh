#!/bin/sh
# Stand-in for the add-in's installer. When the registry value that the settings window reads
# (HKEY_LOCAL_MACHINE\software\elronix, value "path") is not set, it writes it into Mono's
# registry under $MONO_REGISTRY_PATH, pointing at the add-in stand-in folder stubs/addin.
set -e
: "${MONO_REGISTRY_PATH:?MONO_REGISTRY_PATH must name the folder of Mono's registry}"
key="$MONO_REGISTRY_PATH/LocalMachine/software/elronix"
if ! grep -qs 'name="path"' "$key/values.xml"; then
    mkdir -p "$key"
    printf '<values>\n<value name="path"\ntype="string">%s</value>\n</values>\n' \
        "$(cd "$(dirname "$0")/addin" && pwd)" > "$key/values.xml"
fi
