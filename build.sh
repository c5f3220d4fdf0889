#!/usr/bin/env bash
# Builds DS2-Tools and runs it, or its tests, under Mono with the stand-ins of stubs/.
#   ./build.sh         install what is missing, then build
#   ./build.sh test    ... then run the tests
#   ./build.sh start   ... then start the program
set -euo pipefail
cd "$(dirname "$0")"
SUDO=""; [ "$(id -u)" = 0 ] || SUDO=sudo

install() {
    local need=() p
    for p in "$@" mono-runtime libmono-system-windows-forms4.0-cil libmono-system-windows-forms-datavisualization4.0a-cil \
             xvfb xauth gcc cups cups-client; do
        dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
    done
    if [ ${#need[@]} -gt 0 ]; then
        $SUDO apt-get update
        $SUDO env DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${need[@]}"
    fi
}

# The print spooler stand-in: cupsd with a queue for the stand-in printer, whose Windows port
# (USB001) is kept where the program reads it, in Mono's registry.
spooler() {
    pgrep -x cupsd >/dev/null || $SUDO cupsd
    until lpstat -r 2>/dev/null | grep -q "is running"; do sleep 0.2; done
    lpstat -v StandInPrinter >/dev/null 2>&1 || $SUDO lpadmin -p StandInPrinter -E -v file:///dev/null
    local key=/etc/mono/registry/LocalMachine/system/currentcontrolset/control/print/printers/standinprinter
    $SUDO mkdir -p "$key"
    printf '<values>\n<value name="Port"\ntype="string">USB001</value>\n</values>\n' | $SUDO tee "$key/values.xml" >/dev/null
}

# The tests also need the facade assemblies (System.Runtime, netstandard) that xunit loads; Debian
# ships them in mono-devel.
if [ "${1:-}" = test ]; then install mono-devel; else install; fi
case "${1:-build}" in
    build)
        dotnet build src/DS2Tools.vbproj ;;
    test)
        spooler
        dotnet build tests/DS2Tools.Tests.vbproj
        packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
        # -noshadow: Mono looks for libkernel32.so (the Sleep stand-in) beside the loaded assembly,
        # which is a shadow copy elsewhere unless this is given.
        xvfb-run -a -s "-screen 0 1280x1024x24" mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
            tests/bin/Debug/net48/DS2Tools.Tests.dll -noshadow ;;
    start)
        spooler
        dotnet build src/DS2Tools.vbproj
        cd src/bin/Debug/net48
        if [ -n "${DISPLAY:-}" ]; then mono DS2Tools.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono DS2Tools.exe; fi ;;
    *)
        echo "usage: $0 [build|test|start]" >&2; exit 2 ;;
esac
