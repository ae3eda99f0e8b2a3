#!/bin/sh
# Stand-in for the Office installer: registers the ProgIds Excel.Application and Word.Application under
# HKEY_CLASSES_ROOT in Mono's registry (OfficeAppInstalled, modSubModule.vb), whose classes are compiled
# into the program from stubs/Office. Mono keeps ClassesRoot in $MONO_REGISTRY_PATH/ClassesRoot, by default
# /etc/mono/registry/ClassesRoot (needs write access there), a key a lower-case folder with its values.xml.
set -e
for ProgId in Excel.Application Word.Application; do
    Ordner="${MONO_REGISTRY_PATH:-/etc/mono/registry}/ClassesRoot/$(echo "$ProgId" | tr 'A-Z' 'a-z')"
    mkdir -p "$Ordner"
    printf '<values>\n<value name=""\ntype="string">%s</value>\n</values>\n' "$ProgId" > "$Ordner/values.xml"
done
